Partial Class Menu
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Menu))
        '
        'SelecMusicCol
        '
        Me.SelecMusicCol.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelecMusicCol.Location = New System.Drawing.Point(384, 13)
        Me.SelecMusicCol.Name = "SelecMusicCol"
        Me.SelecMusicCol.Size = New System.Drawing.Size(108, 17)
        Me.SelecMusicCol.TabIndex = 1957
        Me.SelecMusicCol.Text = "Selections Collage"
        Me.ToolTip1.SetToolTip(Me.SelecMusicCol, resources.GetString("SelecMusicCol.ToolTip"))
        Me.SelecMusicCol.UseVisualStyleBackColor = False
        '
        'CollageIII
        '
        Me.CollageIII.AutoSize = True
        Me.CollageIII.BackColor = System.Drawing.Color.Black
        Me.CollageIII.FlatAppearance.BorderSize = 0
        Me.CollageIII.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CollageIII.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollageIII.Location = New System.Drawing.Point(120, 12)
        Me.CollageIII.Name = "CollageIII"
        Me.CollageIII.Size = New System.Drawing.Size(69, 17)
        Me.CollageIII.TabIndex = 1956
        Me.CollageIII.Text = "Collage III"
        Me.ToolTip1.SetToolTip(Me.CollageIII, resources.GetString("CollageIII.ToolTip"))
        Me.CollageIII.UseVisualStyleBackColor = False
        '
        'YouCreateCol
        '
        Me.YouCreateCol.AutoSize = True
        Me.YouCreateCol.BackColor = System.Drawing.Color.Black
        Me.YouCreateCol.FlatAppearance.BorderSize = 0
        Me.YouCreateCol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.YouCreateCol.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YouCreateCol.Location = New System.Drawing.Point(384, 28)
        Me.YouCreateCol.Name = "YouCreateCol"
        Me.YouCreateCol.Size = New System.Drawing.Size(110, 17)
        Me.YouCreateCol.TabIndex = 1903
        Me.YouCreateCol.Text = "You Create Collage"
        Me.ToolTip1.SetToolTip(Me.YouCreateCol, resources.GetString("YouCreateCol.ToolTip"))
        Me.YouCreateCol.UseVisualStyleBackColor = False
        '
        'VideosCollageLoad
        '
        Me.VideosCollageLoad.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.VideosCollageLoad.BackColor = System.Drawing.Color.Black
        Me.VideosCollageLoad.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VideosCollageLoad.FlatAppearance.BorderSize = 0
        Me.VideosCollageLoad.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.VideosCollageLoad.Image = My.Resources.Resources.bullet_add_1
        Me.VideosCollageLoad.Location = New System.Drawing.Point(364, 20)
        Me.VideosCollageLoad.Name = "VideosCollageLoad"
        Me.VideosCollageLoad.Size = New System.Drawing.Size(14, 16)
        Me.VideosCollageLoad.TabIndex = 1955
        Me.ToolTip1.SetToolTip(Me.VideosCollageLoad, "Load Videos Collage." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar Collage de Videos.")
        Me.VideosCollageLoad.UseVisualStyleBackColor = False
        Me.VideosCollageLoad.Visible = False
        '
        'CollagePatterns
        '
        Me.CollagePatterns.AutoSize = True
        Me.CollagePatterns.BackColor = System.Drawing.Color.Black
        Me.CollagePatterns.FlatAppearance.BorderSize = 0
        Me.CollagePatterns.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CollagePatterns.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollagePatterns.Location = New System.Drawing.Point(120, 28)
        Me.CollagePatterns.Name = "CollagePatterns"
        Me.CollagePatterns.Size = New System.Drawing.Size(100, 17)
        Me.CollagePatterns.TabIndex = 1901
        Me.CollagePatterns.Text = "Collage Patterns"
        Me.ToolTip1.SetToolTip(Me.CollagePatterns, "Select Collage Patterns." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar el Collage de Patrones" & _
                "." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This Collage does not Search for " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mu" & _
                "sic Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Este Collage no h" & _
                "ace búsqueda de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selecciones Musicales.")
        Me.CollagePatterns.UseVisualStyleBackColor = False
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Black
        Me.TabPage4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage4.Controls.Add(Me.GroupBox3)
        Me.TabPage4.ForeColor = System.Drawing.Color.White
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(517, 63)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Collage Automation Options II"
        Me.ToolTip1.SetToolTip(Me.TabPage4, "Opciones de Automatización II.")
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.FilesAdd)
        Me.GroupBox3.Controls.Add(Me.FilesCollage)
        Me.GroupBox3.Controls.Add(Me.CtextFont8)
        Me.GroupBox3.Controls.Add(Me.CtextColor8)
        Me.GroupBox3.Controls.Add(Me.CtextFont7)
        Me.GroupBox3.Controls.Add(Me.CtextColor7)
        Me.GroupBox3.Controls.Add(Me.CtextFont6)
        Me.GroupBox3.Controls.Add(Me.CtextColor6)
        Me.GroupBox3.Controls.Add(Me.CtextFont5)
        Me.GroupBox3.Controls.Add(Me.CtextColor5)
        Me.GroupBox3.Controls.Add(Me.Ctext8)
        Me.GroupBox3.Controls.Add(Me.Ctext7)
        Me.GroupBox3.Controls.Add(Me.Ctext6)
        Me.GroupBox3.Controls.Add(Me.Ctext5)
        Me.GroupBox3.Controls.Add(Me.CtextFont4)
        Me.GroupBox3.Controls.Add(Me.CtextColor4)
        Me.GroupBox3.Controls.Add(Me.CtextFont3)
        Me.GroupBox3.Controls.Add(Me.CtextColor3)
        Me.GroupBox3.Controls.Add(Me.CtextFont2)
        Me.GroupBox3.Controls.Add(Me.CtextColor2)
        Me.GroupBox3.Controls.Add(Me.CtextFont1)
        Me.GroupBox3.Controls.Add(Me.CtextColor1)
        Me.GroupBox3.Controls.Add(Me.Ctext4)
        Me.GroupBox3.Controls.Add(Me.Ctext3)
        Me.GroupBox3.Controls.Add(Me.Ctext2)
        Me.GroupBox3.Controls.Add(Me.Ctext1)
        Me.GroupBox3.Controls.Add(Me.CollageWtext)
        Me.GroupBox3.Location = New System.Drawing.Point(4, -3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(507, 60)
        Me.GroupBox3.TabIndex = 1899
        Me.GroupBox3.TabStop = False
        '
        'FilesAdd
        '
        Me.FilesAdd.BackColor = System.Drawing.Color.Transparent
        Me.FilesAdd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FilesAdd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FilesAdd.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.FilesAdd.FlatAppearance.BorderSize = 0
        Me.FilesAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FilesAdd.Image = My.Resources.Resources.application_add
        Me.FilesAdd.Location = New System.Drawing.Point(88, 40)
        Me.FilesAdd.Name = "FilesAdd"
        Me.FilesAdd.Size = New System.Drawing.Size(10, 8)
        Me.FilesAdd.TabIndex = 1924
        Me.ToolTip1.SetToolTip(Me.FilesAdd, "Load Files for the Collage." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar los Archivos a usar para el Collage." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.FilesAdd.UseVisualStyleBackColor = False
        '
        'FilesCollage
        '
        Me.FilesCollage.AutoSize = True
        Me.FilesCollage.FlatAppearance.BorderSize = 0
        Me.FilesCollage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FilesCollage.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilesCollage.Location = New System.Drawing.Point(7, 35)
        Me.FilesCollage.Name = "FilesCollage"
        Me.FilesCollage.Size = New System.Drawing.Size(82, 17)
        Me.FilesCollage.TabIndex = 1923
        Me.FilesCollage.Text = "Files Collage"
        Me.ToolTip1.SetToolTip(Me.FilesCollage, resources.GetString("FilesCollage.ToolTip"))
        Me.FilesCollage.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Black
        Me.TabPage2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.ForeColor = System.Drawing.Color.White
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(517, 63)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Stop Slides / Time Options"
        Me.ToolTip1.SetToolTip(Me.TabPage2, "Detención Y Sequencia de la Presentación.")
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.TimeLB)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.SelTimeInput)
        Me.GroupBox2.Controls.Add(Me.FadeOutOpt)
        Me.GroupBox2.Controls.Add(Me.SelectionsTiming)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(5, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(506, 50)
        Me.GroupBox2.TabIndex = 1892
        Me.GroupBox2.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Black
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(272, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 13)
        Me.Label3.TabIndex = 1902
        Me.Label3.Text = "Seconds"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Black
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(350, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 15)
        Me.Label2.TabIndex = 1900
        Me.Label2.Text = "Timer Activated:"
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.Black
        Me.TabPage5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage5.Controls.Add(Me.FrameSelection)
        Me.TabPage5.Controls.Add(Me.GroupBox88)
        Me.TabPage5.Controls.Add(Me.PictureDrop)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(517, 63)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Pictures Drop Zone"
        Me.ToolTip1.SetToolTip(Me.TabPage5, "Colocación de Fotografías.")
        '
        'GroupBox88
        '
        Me.GroupBox88.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox88.Controls.Add(Me.PicSeladd1)
        Me.GroupBox88.Controls.Add(Me.Label959)
        Me.GroupBox88.Controls.Add(Me.PicturePreview1)
        Me.GroupBox88.ForeColor = System.Drawing.Color.White
        Me.GroupBox88.Location = New System.Drawing.Point(6, 5)
        Me.GroupBox88.Name = "GroupBox88"
        Me.GroupBox88.Size = New System.Drawing.Size(56, 46)
        Me.GroupBox88.TabIndex = 1675
        Me.GroupBox88.TabStop = False
        '
        'Label959
        '
        Me.Label959.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label959.AutoSize = True
        Me.Label959.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label959.Location = New System.Drawing.Point(26, 20)
        Me.Label959.Name = "Label959"
        Me.Label959.Size = New System.Drawing.Size(25, 13)
        Me.Label959.TabIndex = 99
        Me.Label959.Text = "Add"
        '
        'PicturePreview1
        '
        Me.PicturePreview1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicturePreview1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicturePreview1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicturePreview1.Location = New System.Drawing.Point(412, 11)
        Me.PicturePreview1.Name = "PicturePreview1"
        Me.PicturePreview1.Size = New System.Drawing.Size(34, 31)
        Me.PicturePreview1.TabIndex = 1
        Me.PicturePreview1.TabStop = False
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.Black
        Me.TabPage6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage6.Controls.Add(Me.ActvSmartCollage)
        Me.TabPage6.Controls.Add(Me.Label5)
        Me.TabPage6.Controls.Add(Me.Label4)
        Me.TabPage6.Controls.Add(Me.randomItems)
        Me.TabPage6.Controls.Add(Me.Label831)
        Me.TabPage6.Controls.Add(Me.Label889)
        Me.TabPage6.Controls.Add(Me.ViewAllControls)
        Me.TabPage6.Controls.Add(Me.HideAllControls)
        Me.TabPage6.Controls.Add(Me.ViewHideLists)
        Me.TabPage6.Controls.Add(Me.ViewHidePlayers)
        Me.TabPage6.Controls.Add(Me.ViewAllFrontPictures)
        Me.TabPage6.Controls.Add(Me.PicContrlsIcon)
        Me.TabPage6.ForeColor = System.Drawing.Color.White
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(517, 63)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Main Control Links"
        Me.ToolTip1.SetToolTip(Me.TabPage6, "Enlaces del Controlador Principal.")
        '
        'ActvSmartCollage
        '
        Me.ActvSmartCollage.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ActvSmartCollage.AutoSize = True
        Me.ActvSmartCollage.BackColor = System.Drawing.Color.Black
        Me.ActvSmartCollage.FlatAppearance.BorderSize = 0
        Me.ActvSmartCollage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActvSmartCollage.ForeColor = System.Drawing.Color.White
        Me.ActvSmartCollage.Location = New System.Drawing.Point(383, 34)
        Me.ActvSmartCollage.Name = "ActvSmartCollage"
        Me.ActvSmartCollage.Size = New System.Drawing.Size(122, 17)
        Me.ActvSmartCollage.TabIndex = 1899
        Me.ActvSmartCollage.Text = "Activate Auto Collage"
        Me.ToolTip1.SetToolTip(Me.ActvSmartCollage, "Activar el Collage Automático Inteligente.")
        Me.ActvSmartCollage.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Black
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(26, 36)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(94, 13)
        Me.Label5.TabIndex = 1898
        Me.Label5.Text = "View Front Frames"
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Black
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(26, 13)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(93, 13)
        Me.Label4.TabIndex = 1897
        Me.Label4.Text = "Hide Front Frames"
        '
        'randomItems
        '
        Me.randomItems.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.randomItems.AutoSize = True
        Me.randomItems.BackColor = System.Drawing.Color.Black
        Me.randomItems.FlatAppearance.BorderSize = 0
        Me.randomItems.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.randomItems.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.randomItems.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.randomItems.ForeColor = System.Drawing.Color.White
        Me.randomItems.Location = New System.Drawing.Point(383, 10)
        Me.randomItems.Name = "randomItems"
        Me.randomItems.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.randomItems.Size = New System.Drawing.Size(107, 17)
        Me.randomItems.TabIndex = 1896
        Me.randomItems.Text = "Random Selection"
        Me.ToolTip1.SetToolTip(Me.randomItems, "Reproducir las selecciones al azar.")
        Me.randomItems.UseVisualStyleBackColor = False
        '
        'Label831
        '
        Me.Label831.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label831.AutoSize = True
        Me.Label831.BackColor = System.Drawing.Color.Black
        Me.Label831.ForeColor = System.Drawing.Color.White
        Me.Label831.Location = New System.Drawing.Point(279, 35)
        Me.Label831.Name = "Label831"
        Me.Label831.Size = New System.Drawing.Size(90, 13)
        Me.Label831.TabIndex = 1895
        Me.Label831.Text = "View Top Controls"
        '
        'Label889
        '
        Me.Label889.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label889.AutoSize = True
        Me.Label889.BackColor = System.Drawing.Color.Black
        Me.Label889.ForeColor = System.Drawing.Color.White
        Me.Label889.Location = New System.Drawing.Point(279, 13)
        Me.Label889.Name = "Label889"
        Me.Label889.Size = New System.Drawing.Size(89, 13)
        Me.Label889.TabIndex = 1894
        Me.Label889.Text = "Hide Top Controls"
        '
        'ViewAllControls
        '
        Me.ViewAllControls.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ViewAllControls.BackColor = System.Drawing.Color.Black
        Me.ViewAllControls.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ViewAllControls.FlatAppearance.BorderSize = 0
        Me.ViewAllControls.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewAllControls.ForeColor = System.Drawing.Color.White
        Me.ViewAllControls.Image = My.Resources.Resources.eye
        Me.ViewAllControls.Location = New System.Drawing.Point(258, 34)
        Me.ViewAllControls.Name = "ViewAllControls"
        Me.ViewAllControls.Size = New System.Drawing.Size(13, 16)
        Me.ViewAllControls.TabIndex = 1893
        Me.ToolTip1.SetToolTip(Me.ViewAllControls, "Visualizar los Controles en el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Controlador Principal.")
        Me.ViewAllControls.UseVisualStyleBackColor = False
        '
        'HideAllControls
        '
        Me.HideAllControls.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HideAllControls.BackColor = System.Drawing.Color.Black
        Me.HideAllControls.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HideAllControls.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HideAllControls.FlatAppearance.BorderSize = 0
        Me.HideAllControls.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HideAllControls.ForeColor = System.Drawing.Color.White
        Me.HideAllControls.Image = My.Resources.Resources.desktop_empty
        Me.HideAllControls.Location = New System.Drawing.Point(254, 8)
        Me.HideAllControls.Name = "HideAllControls"
        Me.HideAllControls.Size = New System.Drawing.Size(20, 20)
        Me.HideAllControls.TabIndex = 1887
        Me.ToolTip1.SetToolTip(Me.HideAllControls, "Ocultar los Controles en el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Controlador Principal.")
        Me.HideAllControls.UseVisualStyleBackColor = False
        '
        'ViewHideLists
        '
        Me.ViewHideLists.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.ViewHideLists.AutoSize = True
        Me.ViewHideLists.BackColor = System.Drawing.Color.Black
        Me.ViewHideLists.FlatAppearance.BorderSize = 0
        Me.ViewHideLists.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.ViewHideLists.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewHideLists.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewHideLists.ForeColor = System.Drawing.Color.White
        Me.ViewHideLists.Location = New System.Drawing.Point(134, 35)
        Me.ViewHideLists.Name = "ViewHideLists"
        Me.ViewHideLists.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ViewHideLists.Size = New System.Drawing.Size(118, 17)
        Me.ViewHideLists.TabIndex = 1703
        Me.ViewHideLists.Text = "Hide / View Playlists" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip1.SetToolTip(Me.ViewHideLists, "Ocultar o visualizar los listados" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de los Reproductores.")
        Me.ViewHideLists.UseVisualStyleBackColor = False
        '
        'ViewHidePlayers
        '
        Me.ViewHidePlayers.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ViewHidePlayers.AutoSize = True
        Me.ViewHidePlayers.BackColor = System.Drawing.Color.Black
        Me.ViewHidePlayers.FlatAppearance.BorderSize = 0
        Me.ViewHidePlayers.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.ViewHidePlayers.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewHidePlayers.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewHidePlayers.ForeColor = System.Drawing.Color.White
        Me.ViewHidePlayers.Location = New System.Drawing.Point(134, 10)
        Me.ViewHidePlayers.Name = "ViewHidePlayers"
        Me.ViewHidePlayers.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ViewHidePlayers.Size = New System.Drawing.Size(113, 17)
        Me.ViewHidePlayers.TabIndex = 1702
        Me.ViewHidePlayers.Text = "Hide / View Players" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip1.SetToolTip(Me.ViewHidePlayers, "Ocultar o visualizar los Reproductores.")
        Me.ViewHidePlayers.UseVisualStyleBackColor = False
        '
        'ViewAllFrontPictures
        '
        Me.ViewAllFrontPictures.BackColor = System.Drawing.Color.Black
        Me.ViewAllFrontPictures.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ViewAllFrontPictures.Image = My.Resources.Resources.application_side_contract
        Me.ViewAllFrontPictures.Location = New System.Drawing.Point(6, 35)
        Me.ViewAllFrontPictures.Name = "ViewAllFrontPictures"
        Me.ViewAllFrontPictures.Size = New System.Drawing.Size(16, 16)
        Me.ViewAllFrontPictures.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ViewAllFrontPictures.TabIndex = 1177
        Me.ViewAllFrontPictures.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ViewAllFrontPictures, "Visualizar los Cuadros delanteros.")
        '
        'PicContrlsIcon
        '
        Me.PicContrlsIcon.BackColor = System.Drawing.Color.Black
        Me.PicContrlsIcon.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicContrlsIcon.Image = My.Resources.Resources.application_side_expand
        Me.PicContrlsIcon.Location = New System.Drawing.Point(6, 11)
        Me.PicContrlsIcon.Name = "PicContrlsIcon"
        Me.PicContrlsIcon.Size = New System.Drawing.Size(16, 16)
        Me.PicContrlsIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicContrlsIcon.TabIndex = 981
        Me.PicContrlsIcon.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicContrlsIcon, "Ocultar los Cuadros delanteros.")
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.Black
        Me.TabPage7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage7.Controls.Add(Me.RndmJunkGroupBox)
        Me.TabPage7.Controls.Add(Me.Label7)
        Me.TabPage7.Controls.Add(Me.Label6)
        Me.TabPage7.Controls.Add(Me.playergrpcontrls2)
        Me.TabPage7.Controls.Add(Me.Button1)
        Me.TabPage7.Controls.Add(Me.SwitchToMainP)
        Me.TabPage7.Controls.Add(Me.playergrpcontrls)
        Me.TabPage7.Controls.Add(Me.SwitchToP1)
        Me.TabPage7.ForeColor = System.Drawing.Color.White
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(517, 63)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Player Mix Audio Selection Switcher / Controller"
        Me.ToolTip1.SetToolTip(Me.TabPage7, "Selector de Reproductor y Controlador de Selecciones.")
        '
        'RndmJunkGroupBox
        '
        Me.RndmJunkGroupBox.Controls.Add(Me.ActvRandomMP)
        Me.RndmJunkGroupBox.Controls.Add(Me.ReduceGrpFld2)
        Me.RndmJunkGroupBox.Controls.Add(Me.ViewHideMainPlayer)
        Me.RndmJunkGroupBox.Controls.Add(Me.ReduceGroupFld)
        Me.RndmJunkGroupBox.Controls.Add(Me.ScreenPlayerCall)
        Me.RndmJunkGroupBox.Controls.Add(Me.ExtToVidCollageChk)
        Me.RndmJunkGroupBox.Controls.Add(Me.RandmMPSelChk)
        Me.RndmJunkGroupBox.Controls.Add(Me.NormalGrouper)
        Me.RndmJunkGroupBox.Controls.Add(Me.NormalGrouper2)
        Me.RndmJunkGroupBox.Location = New System.Drawing.Point(15, 4)
        Me.RndmJunkGroupBox.Name = "RndmJunkGroupBox"
        Me.RndmJunkGroupBox.Size = New System.Drawing.Size(0, 0)
        Me.RndmJunkGroupBox.TabIndex = 1917
        Me.RndmJunkGroupBox.TabStop = False
        Me.RndmJunkGroupBox.Text = "GroupBox5"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Black
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(331, 23)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(102, 15)
        Me.Label7.TabIndex = 1912
        Me.Label7.Text = "Main Player Control"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Black
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(72, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(84, 15)
        Me.Label6.TabIndex = 1253
        Me.Label6.Text = "Player 1 Control"
        '
        'playergrpcontrls2
        '
        Me.playergrpcontrls2.BackColor = System.Drawing.Color.Transparent
        Me.playergrpcontrls2.Controls.Add(Me.ElimNateAllSelec2)
        Me.playergrpcontrls2.Controls.Add(Me.RepeatCB2)
        Me.playergrpcontrls2.Controls.Add(Me.MuteCB2)
        Me.playergrpcontrls2.Controls.Add(Me.srchnum2)
        Me.playergrpcontrls2.Controls.Add(Me.CheckBoxPly2AutVol)
        Me.playergrpcontrls2.Controls.Add(Me.RepeatMPlayer)
        Me.playergrpcontrls2.Controls.Add(Me.Go2)
        Me.playergrpcontrls2.Controls.Add(Me.search2)
        Me.playergrpcontrls2.Controls.Add(Me.backselec2)
        Me.playergrpcontrls2.Controls.Add(Me.songsearcherup2)
        Me.playergrpcontrls2.Controls.Add(Me.Seleclist2)
        Me.playergrpcontrls2.Controls.Add(Me.srchautoplay2)
        Me.playergrpcontrls2.Controls.Add(Me.Unpause2)
        Me.playergrpcontrls2.Controls.Add(Me.stopselec2)
        Me.playergrpcontrls2.Controls.Add(Me.removeselec2)
        Me.playergrpcontrls2.Controls.Add(Me.fowardselec2)
        Me.playergrpcontrls2.Controls.Add(Me.playselec2)
        Me.playergrpcontrls2.ForeColor = System.Drawing.Color.White
        Me.playergrpcontrls2.Location = New System.Drawing.Point(304, 10)
        Me.playergrpcontrls2.Name = "playergrpcontrls2"
        Me.playergrpcontrls2.Size = New System.Drawing.Size(0, 0)
        Me.playergrpcontrls2.TabIndex = 1906
        Me.playergrpcontrls2.TabStop = False
        '
        'ElimNateAllSelec2
        '
        Me.ElimNateAllSelec2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ElimNateAllSelec2.Image = My.Resources.Resources.delete
        Me.ElimNateAllSelec2.Location = New System.Drawing.Point(189, 46)
        Me.ElimNateAllSelec2.Name = "ElimNateAllSelec2"
        Me.ElimNateAllSelec2.Size = New System.Drawing.Size(16, 16)
        Me.ElimNateAllSelec2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ElimNateAllSelec2.TabIndex = 1252
        Me.ElimNateAllSelec2.TabStop = False
        '
        'RepeatCB2
        '
        Me.RepeatCB2.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.RepeatCB2.AutoSize = True
        Me.RepeatCB2.BackColor = System.Drawing.Color.Black
        Me.RepeatCB2.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.RepeatCB2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RepeatCB2.Font = New System.Drawing.Font("Candara", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepeatCB2.ForeColor = System.Drawing.Color.White
        Me.RepeatCB2.Location = New System.Drawing.Point(-55, -56)
        Me.RepeatCB2.Name = "RepeatCB2"
        Me.RepeatCB2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RepeatCB2.Size = New System.Drawing.Size(99, 15)
        Me.RepeatCB2.TabIndex = 436
        Me.RepeatCB2.Text = "Repeat all selections"
        Me.RepeatCB2.UseVisualStyleBackColor = False
        '
        'MuteCB2
        '
        Me.MuteCB2.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.MuteCB2.AutoSize = True
        Me.MuteCB2.BackColor = System.Drawing.Color.Black
        Me.MuteCB2.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.MuteCB2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.MuteCB2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MuteCB2.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MuteCB2.ForeColor = System.Drawing.Color.White
        Me.MuteCB2.Location = New System.Drawing.Point(-55, -77)
        Me.MuteCB2.Name = "MuteCB2"
        Me.MuteCB2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MuteCB2.Size = New System.Drawing.Size(79, 15)
        Me.MuteCB2.TabIndex = 1010
        Me.MuteCB2.Text = "Mute Selection"
        Me.MuteCB2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.MuteCB2.UseVisualStyleBackColor = False
        '
        'srchnum2
        '
        Me.srchnum2.BackColor = System.Drawing.Color.Khaki
        Me.srchnum2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.srchnum2.Location = New System.Drawing.Point(124, 44)
        Me.srchnum2.Name = "srchnum2"
        Me.srchnum2.Size = New System.Drawing.Size(36, 21)
        Me.srchnum2.TabIndex = 1251
        '
        'CheckBoxPly2AutVol
        '
        Me.CheckBoxPly2AutVol.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.CheckBoxPly2AutVol.AutoSize = True
        Me.CheckBoxPly2AutVol.BackColor = System.Drawing.Color.Black
        Me.CheckBoxPly2AutVol.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.CheckBoxPly2AutVol.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.CheckBoxPly2AutVol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxPly2AutVol.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxPly2AutVol.ForeColor = System.Drawing.Color.White
        Me.CheckBoxPly2AutVol.Location = New System.Drawing.Point(-55, -35)
        Me.CheckBoxPly2AutVol.Name = "CheckBoxPly2AutVol"
        Me.CheckBoxPly2AutVol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBoxPly2AutVol.Size = New System.Drawing.Size(120, 15)
        Me.CheckBoxPly2AutVol.TabIndex = 1184
        Me.CheckBoxPly2AutVol.Text = "Automatic Volume Control"
        Me.CheckBoxPly2AutVol.UseVisualStyleBackColor = False
        '
        'RepeatMPlayer
        '
        Me.RepeatMPlayer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RepeatMPlayer.Image = My.Resources.Resources.control_repeat
        Me.RepeatMPlayer.Location = New System.Drawing.Point(145, 15)
        Me.RepeatMPlayer.Name = "RepeatMPlayer"
        Me.RepeatMPlayer.Size = New System.Drawing.Size(16, 16)
        Me.RepeatMPlayer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RepeatMPlayer.TabIndex = 1210
        Me.RepeatMPlayer.TabStop = False
        '
        'Go2
        '
        Me.Go2.BackColor = System.Drawing.Color.Transparent
        Me.Go2.BackgroundImage = My.Resources.Resources.hand_point
        Me.Go2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Go2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Go2.FlatAppearance.BorderSize = 0
        Me.Go2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Go2.Location = New System.Drawing.Point(4, 49)
        Me.Go2.Name = "Go2"
        Me.Go2.Size = New System.Drawing.Size(10, 11)
        Me.Go2.TabIndex = 1247
        Me.Go2.UseVisualStyleBackColor = False
        '
        'search2
        '
        Me.search2.BackColor = System.Drawing.Color.Peru
        Me.search2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.search2.Location = New System.Drawing.Point(17, 44)
        Me.search2.Name = "search2"
        Me.search2.Size = New System.Drawing.Size(100, 21)
        Me.search2.TabIndex = 1250
        '
        'songsearcherup2
        '
        Me.songsearcherup2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.songsearcherup2.Image = My.Resources.Resources.application_get
        Me.songsearcherup2.Location = New System.Drawing.Point(98, 153)
        Me.songsearcherup2.Name = "songsearcherup2"
        Me.songsearcherup2.Size = New System.Drawing.Size(16, 16)
        Me.songsearcherup2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.songsearcherup2.TabIndex = 1248
        Me.songsearcherup2.TabStop = False
        '
        'srchautoplay2
        '
        Me.srchautoplay2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.srchautoplay2.AutoSize = True
        Me.srchautoplay2.BackColor = System.Drawing.Color.Black
        Me.srchautoplay2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.srchautoplay2.FlatAppearance.BorderSize = 0
        Me.srchautoplay2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.srchautoplay2.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.srchautoplay2.ForeColor = System.Drawing.Color.White
        Me.srchautoplay2.Location = New System.Drawing.Point(63, -26)
        Me.srchautoplay2.Name = "srchautoplay2"
        Me.srchautoplay2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.srchautoplay2.Size = New System.Drawing.Size(12, 11)
        Me.srchautoplay2.TabIndex = 1249
        Me.srchautoplay2.UseVisualStyleBackColor = False
        '
        'Unpause2
        '
        Me.Unpause2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Unpause2.Image = My.Resources.Resources.control_pause
        Me.Unpause2.Location = New System.Drawing.Point(30, 15)
        Me.Unpause2.Name = "Unpause2"
        Me.Unpause2.Size = New System.Drawing.Size(16, 16)
        Me.Unpause2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Unpause2.TabIndex = 1212
        Me.Unpause2.TabStop = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Black
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(273, 1)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(1, 60)
        Me.Button1.TabIndex = 1905
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.Black
        Me.TabPage8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage8.Controls.Add(Me.GroupBox4)
        Me.TabPage8.ForeColor = System.Drawing.Color.White
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(517, 63)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Collage Web Control"
        Me.ToolTip1.SetToolTip(Me.TabPage8, "Control Externo del Collage con Navegador.")
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.ViewHideMainNav)
        Me.GroupBox4.Controls.Add(Me.ScreenBrowserCall)
        Me.GroupBox4.Controls.Add(Me.ExtendWebColChk)
        Me.GroupBox4.Controls.Add(Me.GotoWebPage)
        Me.GroupBox4.Controls.Add(Me.mainWebNavtxt)
        Me.GroupBox4.Controls.Add(Me.Label585)
        Me.GroupBox4.ForeColor = System.Drawing.Color.Black
        Me.GroupBox4.Location = New System.Drawing.Point(10, 6)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(498, 45)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        '
        'ViewHideMainNav
        '
        Me.ViewHideMainNav.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ViewHideMainNav.AutoSize = True
        Me.ViewHideMainNav.BackColor = System.Drawing.Color.Black
        Me.ViewHideMainNav.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.ViewHideMainNav.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewHideMainNav.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewHideMainNav.ForeColor = System.Drawing.Color.White
        Me.ViewHideMainNav.Location = New System.Drawing.Point(223, 13)
        Me.ViewHideMainNav.Name = "ViewHideMainNav"
        Me.ViewHideMainNav.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ViewHideMainNav.Size = New System.Drawing.Size(72, 26)
        Me.ViewHideMainNav.TabIndex = 1888
        Me.ViewHideMainNav.Text = "View/Hide the" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Main Browser"
        Me.ToolTip1.SetToolTip(Me.ViewHideMainNav, "Visualizar / Esconder el Navegador Principal.")
        Me.ViewHideMainNav.UseVisualStyleBackColor = False
        '
        'ScreenBrowserCall
        '
        Me.ScreenBrowserCall.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ScreenBrowserCall.AutoSize = True
        Me.ScreenBrowserCall.BackColor = System.Drawing.Color.Black
        Me.ScreenBrowserCall.FlatAppearance.BorderSize = 0
        Me.ScreenBrowserCall.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.ScreenBrowserCall.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ScreenBrowserCall.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScreenBrowserCall.ForeColor = System.Drawing.Color.White
        Me.ScreenBrowserCall.Location = New System.Drawing.Point(303, 13)
        Me.ScreenBrowserCall.Name = "ScreenBrowserCall"
        Me.ScreenBrowserCall.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ScreenBrowserCall.Size = New System.Drawing.Size(96, 26)
        Me.ScreenBrowserCall.TabIndex = 1887
        Me.ScreenBrowserCall.Text = "Access External " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Web Browser Screen"
        Me.ToolTip1.SetToolTip(Me.ScreenBrowserCall, "Accesar la Pantalla Navegador Externo.")
        Me.ScreenBrowserCall.UseVisualStyleBackColor = False
        '
        'ExtendWebColChk
        '
        Me.ExtendWebColChk.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ExtendWebColChk.AutoSize = True
        Me.ExtendWebColChk.BackColor = System.Drawing.Color.Black
        Me.ExtendWebColChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExtendWebColChk.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtendWebColChk.ForeColor = System.Drawing.Color.White
        Me.ExtendWebColChk.Location = New System.Drawing.Point(402, 13)
        Me.ExtendWebColChk.Name = "ExtendWebColChk"
        Me.ExtendWebColChk.Size = New System.Drawing.Size(93, 26)
        Me.ExtendWebColChk.TabIndex = 1886
        Me.ExtendWebColChk.Text = "Extend to Collage" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "with Web Navigator"
        Me.ToolTip1.SetToolTip(Me.ExtendWebColChk, "Extender al Collage" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Con Navegador.")
        Me.ExtendWebColChk.UseVisualStyleBackColor = False
        '
        'GotoWebPage
        '
        Me.GotoWebPage.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GotoWebPage.BackColor = System.Drawing.Color.Black
        Me.GotoWebPage.BackgroundImage = My.Resources.Resources.page_white_world
        Me.GotoWebPage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GotoWebPage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GotoWebPage.FlatAppearance.BorderSize = 0
        Me.GotoWebPage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GotoWebPage.ForeColor = System.Drawing.Color.White
        Me.GotoWebPage.Location = New System.Drawing.Point(194, 18)
        Me.GotoWebPage.Name = "GotoWebPage"
        Me.GotoWebPage.Size = New System.Drawing.Size(13, 15)
        Me.GotoWebPage.TabIndex = 1706
        Me.ToolTip1.SetToolTip(Me.GotoWebPage, "Goto Web Address." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ir a la Dirección del Navegador.")
        Me.GotoWebPage.UseVisualStyleBackColor = False
        '
        'mainWebNavtxt
        '
        Me.mainWebNavtxt.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.mainWebNavtxt.BackColor = System.Drawing.Color.White
        Me.mainWebNavtxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mainWebNavtxt.ForeColor = System.Drawing.Color.Maroon
        Me.mainWebNavtxt.Location = New System.Drawing.Point(46, 15)
        Me.mainWebNavtxt.Name = "mainWebNavtxt"
        Me.mainWebNavtxt.Size = New System.Drawing.Size(143, 21)
        Me.mainWebNavtxt.TabIndex = 1666
        Me.mainWebNavtxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label585
        '
        Me.Label585.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label585.AutoSize = True
        Me.Label585.BackColor = System.Drawing.Color.Black
        Me.Label585.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label585.ForeColor = System.Drawing.Color.White
        Me.Label585.Location = New System.Drawing.Point(5, 19)
        Me.Label585.Name = "Label585"
        Me.Label585.Size = New System.Drawing.Size(42, 14)
        Me.Label585.TabIndex = 1667
        Me.Label585.Text = "http://"
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.Black
        Me.TabPage9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage9.Controls.Add(Me.ViewESBorder)
        Me.TabPage9.Controls.Add(Me.ViewCwNavBorder)
        Me.TabPage9.Controls.Add(Me.ViewCWvideoBorder)
        Me.TabPage9.Controls.Add(Me.ViewCWtextBorder)
        Me.TabPage9.Controls.Add(Me.ViewCBorder)
        Me.TabPage9.Controls.Add(Me.ViewCMBorder)
        Me.TabPage9.ForeColor = System.Drawing.Color.White
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(517, 63)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "View or Hide Screen Borders Control"
        Me.ToolTip1.SetToolTip(Me.TabPage9, "Controlador de los Cuadros de la Pantalla.")
        '
        'ViewESBorder
        '
        Me.ViewESBorder.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ViewESBorder.AutoSize = True
        Me.ViewESBorder.BackColor = System.Drawing.Color.Black
        Me.ViewESBorder.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.ViewESBorder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewESBorder.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewESBorder.ForeColor = System.Drawing.Color.White
        Me.ViewESBorder.Location = New System.Drawing.Point(175, 11)
        Me.ViewESBorder.Name = "ViewESBorder"
        Me.ViewESBorder.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ViewESBorder.Size = New System.Drawing.Size(148, 17)
        Me.ViewESBorder.TabIndex = 1894
        Me.ViewESBorder.Text = "The Screen Monitor Border"
        Me.ToolTip1.SetToolTip(Me.ViewESBorder, "Visualizar el Cuadro de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la Pantalla Externa.")
        Me.ViewESBorder.UseVisualStyleBackColor = False
        '
        'ViewCwNavBorder
        '
        Me.ViewCwNavBorder.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ViewCwNavBorder.AutoSize = True
        Me.ViewCwNavBorder.BackColor = System.Drawing.Color.Black
        Me.ViewCwNavBorder.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.ViewCwNavBorder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewCwNavBorder.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewCwNavBorder.ForeColor = System.Drawing.Color.White
        Me.ViewCwNavBorder.Location = New System.Drawing.Point(345, 32)
        Me.ViewCwNavBorder.Name = "ViewCwNavBorder"
        Me.ViewCwNavBorder.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ViewCwNavBorder.Size = New System.Drawing.Size(158, 17)
        Me.ViewCwNavBorder.TabIndex = 1893
        Me.ViewCwNavBorder.Text = "The Collage with Web Border"
        Me.ToolTip1.SetToolTip(Me.ViewCwNavBorder, "Visualizar el Cuadro del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Controlador Principal.")
        Me.ViewCwNavBorder.UseVisualStyleBackColor = False
        '
        'ViewCWvideoBorder
        '
        Me.ViewCWvideoBorder.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ViewCWvideoBorder.AutoSize = True
        Me.ViewCWvideoBorder.BackColor = System.Drawing.Color.Black
        Me.ViewCWvideoBorder.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.ViewCWvideoBorder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewCWvideoBorder.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewCWvideoBorder.ForeColor = System.Drawing.Color.White
        Me.ViewCWvideoBorder.Location = New System.Drawing.Point(175, 32)
        Me.ViewCWvideoBorder.Name = "ViewCWvideoBorder"
        Me.ViewCWvideoBorder.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ViewCWvideoBorder.Size = New System.Drawing.Size(163, 17)
        Me.ViewCWvideoBorder.TabIndex = 1892
        Me.ViewCWvideoBorder.Text = "The Collage with Video Border"
        Me.ToolTip1.SetToolTip(Me.ViewCWvideoBorder, "Visualizar el Cuadro del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Collage con Video Principal.")
        Me.ViewCWvideoBorder.UseVisualStyleBackColor = False
        '
        'ViewCWtextBorder
        '
        Me.ViewCWtextBorder.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ViewCWtextBorder.AutoSize = True
        Me.ViewCWtextBorder.BackColor = System.Drawing.Color.Black
        Me.ViewCWtextBorder.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.ViewCWtextBorder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewCWtextBorder.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewCWtextBorder.ForeColor = System.Drawing.Color.White
        Me.ViewCWtextBorder.Location = New System.Drawing.Point(344, 11)
        Me.ViewCWtextBorder.Name = "ViewCWtextBorder"
        Me.ViewCWtextBorder.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ViewCWtextBorder.Size = New System.Drawing.Size(155, 17)
        Me.ViewCWtextBorder.TabIndex = 1891
        Me.ViewCWtextBorder.Text = "The Collage with Text Border"
        Me.ToolTip1.SetToolTip(Me.ViewCWtextBorder, "Visualizar el Cuadro del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Collage con Texto.")
        Me.ViewCWtextBorder.UseVisualStyleBackColor = False
        '
        'ViewCBorder
        '
        Me.ViewCBorder.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ViewCBorder.AutoSize = True
        Me.ViewCBorder.BackColor = System.Drawing.Color.Black
        Me.ViewCBorder.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.ViewCBorder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewCBorder.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewCBorder.ForeColor = System.Drawing.Color.White
        Me.ViewCBorder.Location = New System.Drawing.Point(18, 32)
        Me.ViewCBorder.Name = "ViewCBorder"
        Me.ViewCBorder.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ViewCBorder.Size = New System.Drawing.Size(119, 17)
        Me.ViewCBorder.TabIndex = 1890
        Me.ViewCBorder.Text = "The Collage II Border"
        Me.ToolTip1.SetToolTip(Me.ViewCBorder, "Visualizar el Cuadro del Collage II.")
        Me.ViewCBorder.UseVisualStyleBackColor = False
        '
        'ViewCMBorder
        '
        Me.ViewCMBorder.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ViewCMBorder.AutoSize = True
        Me.ViewCMBorder.BackColor = System.Drawing.Color.Black
        Me.ViewCMBorder.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.ViewCMBorder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewCMBorder.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewCMBorder.ForeColor = System.Drawing.Color.White
        Me.ViewCMBorder.Location = New System.Drawing.Point(18, 11)
        Me.ViewCMBorder.Name = "ViewCMBorder"
        Me.ViewCMBorder.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ViewCMBorder.Size = New System.Drawing.Size(150, 17)
        Me.ViewCMBorder.TabIndex = 1889
        Me.ViewCMBorder.Text = "The Main Controller Border"
    End Sub

End Class
