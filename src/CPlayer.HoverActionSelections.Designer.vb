Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart50()
        Me.MainContInMovmnt.Location = New System.Drawing.Point(603, 65)
        Me.MainContInMovmnt.Name = "MainContInMovmnt"
        Me.MainContInMovmnt.Size = New System.Drawing.Size(161, 17)
        Me.MainContInMovmnt.TabIndex = 1683
        Me.MainContInMovmnt.Text = "Main Controller In Movement"
        Me.ToolTip1.SetToolTip(Me.MainContInMovmnt, "Controlador Principal en Movimiento.")
        Me.MainContInMovmnt.UseVisualStyleBackColor = True
        '
        'Label704
        '
        Me.Label704.AutoSize = True
        Me.Label704.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label704.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label704.ForeColor = System.Drawing.Color.Tan
        Me.Label704.Location = New System.Drawing.Point(602, 102)
        Me.Label704.Name = "Label704"
        Me.Label704.Size = New System.Drawing.Size(201, 17)
        Me.Label704.TabIndex = 1682
        Me.Label704.Text = "Players / Selections Playlist Options"
        Me.Label704.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.Label704, "Opciones de Selección Para los Reproductores.")
        '
        'Label479
        '
        Me.Label479.AutoSize = True
        Me.Label479.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label479.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label479.ForeColor = System.Drawing.Color.Tan
        Me.Label479.Location = New System.Drawing.Point(602, 15)
        Me.Label479.Name = "Label479"
        Me.Label479.Size = New System.Drawing.Size(198, 17)
        Me.Label479.TabIndex = 1681
        Me.Label479.Text = "Main Controllers Options Selection"
        Me.Label479.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label479, "Opciones de Selección Para el Controlador Principal.")
        '
        'Label427
        '
        Me.Label427.AutoSize = True
        Me.Label427.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label427.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label427.ForeColor = System.Drawing.Color.Tan
        Me.Label427.Location = New System.Drawing.Point(333, 102)
        Me.Label427.Name = "Label427"
        Me.Label427.Size = New System.Drawing.Size(211, 17)
        Me.Label427.TabIndex = 1680
        Me.Label427.Text = "Enlarge / Reduce Selections Playlists"
        Me.Label427.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label427, "Agrandar o Reducir los listados de Selecciones.")
        '
        'Label397
        '
        Me.Label397.AutoSize = True
        Me.Label397.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label397.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label397.ForeColor = System.Drawing.Color.Tan
        Me.Label397.Location = New System.Drawing.Point(333, 15)
        Me.Label397.Name = "Label397"
        Me.Label397.Size = New System.Drawing.Size(177, 17)
        Me.Label397.TabIndex = 1679
        Me.Label397.Text = "Main Picture Options Selection"
        Me.Label397.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label397, "Opcines de Selección Para la fotografía Principal.")
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label216.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label216.ForeColor = System.Drawing.Color.Tan
        Me.Label216.Location = New System.Drawing.Point(18, 15)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(251, 17)
        Me.Label216.TabIndex = 1678
        Me.Label216.Text = "Enlarge / Reduce Screen's Extended Picture"
        Me.Label216.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label216, "Agrandar o Reducir las fotografías de la" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Foto Extendida en la Pantalla Externa.")
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label215.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label215.ForeColor = System.Drawing.Color.Tan
        Me.Label215.Location = New System.Drawing.Point(18, 102)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(247, 17)
        Me.Label215.TabIndex = 1677
        Me.Label215.Text = "Enlarge / Reduce Front or Screen's Pictures"
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label215, "Agrandar o Reducir las fotografías del Frente" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Y las fotografías de la Pantalla Externa.")
        '
        'RszPlayersListsHeight2
        '
        Me.RszPlayersListsHeight2.AutoSize = True
        Me.RszPlayersListsHeight2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RszPlayersListsHeight2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RszPlayersListsHeight2.Location = New System.Drawing.Point(334, 167)
        Me.RszPlayersListsHeight2.Name = "RszPlayersListsHeight2"
        Me.RszPlayersListsHeight2.Size = New System.Drawing.Size(152, 17)
        Me.RszPlayersListsHeight2.TabIndex = 1676
        Me.RszPlayersListsHeight2.Text = "Reduce Players Lists Height"
        Me.ToolTip1.SetToolTip(Me.RszPlayersListsHeight2, "Reducir la Altura de los listados de Selecciones.")
        Me.RszPlayersListsHeight2.UseVisualStyleBackColor = True
        '
        'RotatePlayerSel
        '
        Me.RotatePlayerSel.Location = New System.Drawing.Point(493, 78)
        Me.RotatePlayerSel.Name = "RotatePlayerSel"
        Me.RotatePlayerSel.Size = New System.Drawing.Size(25, 20)
        Me.RotatePlayerSel.TabIndex = 1674
        '
        'PicMonEnlrgSel
        '
        Me.PicMonEnlrgSel.Location = New System.Drawing.Point(235, 58)
        Me.PicMonEnlrgSel.Name = "PicMonEnlrgSel"
        Me.PicMonEnlrgSel.Size = New System.Drawing.Size(25, 20)
        Me.PicMonEnlrgSel.TabIndex = 1673
        '
        'PicsFrmsEnlHeight1
        '
        Me.PicsFrmsEnlHeight1.AutoSize = True
        Me.PicsFrmsEnlHeight1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicsFrmsEnlHeight1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicsFrmsEnlHeight1.Location = New System.Drawing.Point(18, 152)
        Me.PicsFrmsEnlHeight1.Name = "PicsFrmsEnlHeight1"
        Me.PicsFrmsEnlHeight1.Size = New System.Drawing.Size(169, 17)
        Me.PicsFrmsEnlHeight1.TabIndex = 1672
        Me.PicsFrmsEnlHeight1.Text = "Enlarge Pictures Frames Height"
        Me.ToolTip1.SetToolTip(Me.PicsFrmsEnlHeight1, "Agrandar la Altura de los Cuadros.")
        Me.PicsFrmsEnlHeight1.UseVisualStyleBackColor = True
        '
        'PicsFrmsRdHeight2
        '
        Me.PicsFrmsRdHeight2.AutoSize = True
        Me.PicsFrmsRdHeight2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicsFrmsRdHeight2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicsFrmsRdHeight2.Location = New System.Drawing.Point(18, 167)
        Me.PicsFrmsRdHeight2.Name = "PicsFrmsRdHeight2"
        Me.PicsFrmsRdHeight2.Size = New System.Drawing.Size(169, 17)
        Me.PicsFrmsRdHeight2.TabIndex = 1671
        Me.PicsFrmsRdHeight2.Text = "Reduce Pictures Frames Height"
        Me.ToolTip1.SetToolTip(Me.PicsFrmsRdHeight2, "Reducir la Altura de los Cuadros.")
        Me.PicsFrmsRdHeight2.UseVisualStyleBackColor = True
        '
        'PicEnlrgSel
        '
        Me.PicEnlrgSel.Location = New System.Drawing.Point(235, 140)
        Me.PicEnlrgSel.Name = "PicEnlrgSel"
        Me.PicEnlrgSel.Size = New System.Drawing.Size(25, 20)
        Me.PicEnlrgSel.TabIndex = 1670
        '
        'PinPlayerSel
        '
        Me.PinPlayerSel.Location = New System.Drawing.Point(726, 161)
        Me.PinPlayerSel.Name = "PinPlayerSel"
        Me.PinPlayerSel.Size = New System.Drawing.Size(25, 20)
        Me.PinPlayerSel.TabIndex = 1669
        '
        'RszPlayersListsWidth2
        '
        Me.RszPlayersListsWidth2.AutoSize = True
        Me.RszPlayersListsWidth2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RszPlayersListsWidth2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RszPlayersListsWidth2.Location = New System.Drawing.Point(334, 137)
        Me.RszPlayersListsWidth2.Name = "RszPlayersListsWidth2"
        Me.RszPlayersListsWidth2.Size = New System.Drawing.Size(150, 17)
        Me.RszPlayersListsWidth2.TabIndex = 1668
        Me.RszPlayersListsWidth2.Text = "Reduce Players Lists Width"
        Me.ToolTip1.SetToolTip(Me.RszPlayersListsWidth2, "Reducir el Ancho de los listados de Selecciones.")
        Me.RszPlayersListsWidth2.UseVisualStyleBackColor = True
        '
        'PrszSel
        '
        Me.PrszSel.Location = New System.Drawing.Point(493, 142)
        Me.PrszSel.Name = "PrszSel"
        Me.PrszSel.Size = New System.Drawing.Size(25, 20)
        Me.PrszSel.TabIndex = 1667
        '
        'PinPlayerList
        '
        Me.PinPlayerList.AutoSize = True
        Me.PinPlayerList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PinPlayerList.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PinPlayerList.Location = New System.Drawing.Point(603, 162)
        Me.PinPlayerList.Name = "PinPlayerList"
        Me.PinPlayerList.Size = New System.Drawing.Size(114, 17)
        Me.PinPlayerList.TabIndex = 1666
        Me.PinPlayerList.Text = "Pin Players PlayList"
        Me.ToolTip1.SetToolTip(Me.PinPlayerList, "Acoplar el Listado de Selecciones" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del Reproductor 1 a la Pantalla Principal.")
        Me.PinPlayerList.UseVisualStyleBackColor = True
        '
        'RszPlayersListsWidth1
        '
        Me.RszPlayersListsWidth1.AutoSize = True
        Me.RszPlayersListsWidth1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RszPlayersListsWidth1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RszPlayersListsWidth1.Location = New System.Drawing.Point(334, 122)
        Me.RszPlayersListsWidth1.Name = "RszPlayersListsWidth1"
        Me.RszPlayersListsWidth1.Size = New System.Drawing.Size(150, 17)
        Me.RszPlayersListsWidth1.TabIndex = 1665
        Me.RszPlayersListsWidth1.Text = "Enlarge Players Lists Width"
        Me.ToolTip1.SetToolTip(Me.RszPlayersListsWidth1, "Agrandar el Ancho de los listados de Selecciones.")
        Me.RszPlayersListsWidth1.UseVisualStyleBackColor = True
        '
        'RszPMnFrmRedHght2
        '
        Me.RszPMnFrmRedHght2.AutoSize = True
        Me.RszPMnFrmRedHght2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RszPMnFrmRedHght2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RszPMnFrmRedHght2.Location = New System.Drawing.Point(18, 80)
        Me.RszPMnFrmRedHght2.Name = "RszPMnFrmRedHght2"
        Me.RszPMnFrmRedHght2.Size = New System.Drawing.Size(159, 17)
        Me.RszPMnFrmRedHght2.TabIndex = 1664
        Me.RszPMnFrmRedHght2.Text = "Reduce Picture Frame Height"
        Me.ToolTip1.SetToolTip(Me.RszPMnFrmRedHght2, "Reducir los Tamaños de los Cuadros" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de la Pantalla Externa.")
        Me.RszPMnFrmRedHght2.UseVisualStyleBackColor = True
        '
        'RszPicsMnFrmEnlHht1
        '
        Me.RszPicsMnFrmEnlHht1.AutoSize = True
        Me.RszPicsMnFrmEnlHht1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RszPicsMnFrmEnlHht1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RszPicsMnFrmEnlHht1.Location = New System.Drawing.Point(18, 65)
        Me.RszPicsMnFrmEnlHht1.Name = "RszPicsMnFrmEnlHht1"
        Me.RszPicsMnFrmEnlHht1.Size = New System.Drawing.Size(164, 17)
        Me.RszPicsMnFrmEnlHht1.TabIndex = 1663
        Me.RszPicsMnFrmEnlHht1.Text = "Enlarge Pictures Frame Height"
        Me.ToolTip1.SetToolTip(Me.RszPicsMnFrmEnlHht1, "Agrandar los Tamaños de los Cuadros" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de la Pantalla Externa." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.RszPicsMnFrmEnlHht1.UseVisualStyleBackColor = True
        '
        'SelectionSwitcher2
        '
        Me.SelectionSwitcher2.AutoSize = True
        Me.SelectionSwitcher2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectionSwitcher2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectionSwitcher2.Location = New System.Drawing.Point(603, 124)
        Me.SelectionSwitcher2.Name = "SelectionSwitcher2"
        Me.SelectionSwitcher2.Size = New System.Drawing.Size(195, 17)
        Me.SelectionSwitcher2.TabIndex = 1660
        Me.SelectionSwitcher2.Text = "Player 1 / Player 2 Selection Switcher"
        Me.ToolTip1.SetToolTip(Me.SelectionSwitcher2, "Seleccionar Sonido entre el Reproductor 1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Y el Reproductor 2.")
        Me.SelectionSwitcher2.UseVisualStyleBackColor = True
        '
        'RotateMainPicture
        '
        Me.RotateMainPicture.AutoSize = True
        Me.RotateMainPicture.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RotateMainPicture.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RotateMainPicture.Location = New System.Drawing.Point(334, 65)
        Me.RotateMainPicture.Name = "RotateMainPicture"
        Me.RotateMainPicture.Size = New System.Drawing.Size(139, 17)
        Me.RotateMainPicture.TabIndex = 1659
        Me.RotateMainPicture.Text = "Rotate MainPicture 90 %"
        Me.ToolTip1.SetToolTip(Me.RotateMainPicture, "Rotar la fotografía Principal 90%.")
        Me.RotateMainPicture.UseVisualStyleBackColor = True
        '
        'SelectionSwitcher
        '
        Me.SelectionSwitcher.AutoSize = True
        Me.SelectionSwitcher.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SelectionSwitcher.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectionSwitcher.Location = New System.Drawing.Point(603, 143)
        Me.SelectionSwitcher.Name = "SelectionSwitcher"
        Me.SelectionSwitcher.Size = New System.Drawing.Size(213, 17)
        Me.SelectionSwitcher.TabIndex = 1658
        Me.SelectionSwitcher.Text = "Main Player / Player 1 Selection Switcher"
        Me.ToolTip1.SetToolTip(Me.SelectionSwitcher, "Seleccionar Sonido entre el Reproductor Principal" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Y el Reproductor 1.")
        Me.SelectionSwitcher.UseVisualStyleBackColor = True
        '
        'RotateFrontPics
        '
        Me.RotateFrontPics.AutoSize = True
        Me.RotateFrontPics.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RotateFrontPics.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RotateFrontPics.Location = New System.Drawing.Point(334, 80)
        Me.RotateFrontPics.Name = "RotateFrontPics"
        Me.RotateFrontPics.Size = New System.Drawing.Size(147, 17)
        Me.RotateFrontPics.TabIndex = 1657
        Me.RotateFrontPics.Text = "Rotate Front Pictures 90 %"
        Me.ToolTip1.SetToolTip(Me.RotateFrontPics, "Rotar las fotografías del Frente 90 %.")
        Me.RotateFrontPics.UseVisualStyleBackColor = True
        '
        'MainPicSlideRandm
        '
        Me.MainPicSlideRandm.AutoSize = True
        Me.MainPicSlideRandm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MainPicSlideRandm.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainPicSlideRandm.Location = New System.Drawing.Point(334, 50)
        Me.MainPicSlideRandm.Name = "MainPicSlideRandm"
        Me.MainPicSlideRandm.Size = New System.Drawing.Size(169, 17)
        Me.MainPicSlideRandm.TabIndex = 1656
        Me.MainPicSlideRandm.Text = "Run Main Picture Slide Random"
        Me.ToolTip1.SetToolTip(Me.MainPicSlideRandm, "Correr Diapositiva Principal (Al Azar)")
        Me.MainPicSlideRandm.UseVisualStyleBackColor = True
        '
        'MainPicSlideNorm
        '
        Me.MainPicSlideNorm.AutoSize = True
        Me.MainPicSlideNorm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MainPicSlideNorm.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainPicSlideNorm.Location = New System.Drawing.Point(334, 35)
        Me.MainPicSlideNorm.Name = "MainPicSlideNorm"
        Me.MainPicSlideNorm.Size = New System.Drawing.Size(165, 17)
        Me.MainPicSlideNorm.TabIndex = 1655
        Me.MainPicSlideNorm.Text = "Run Main Picture Slide Normal"
        Me.ToolTip1.SetToolTip(Me.MainPicSlideNorm, "Correr Diapositiva Principal (En Sequencia Normal)")
        Me.MainPicSlideNorm.UseVisualStyleBackColor = True
        '
        'HideMainContrls
        '
        Me.HideMainContrls.AutoSize = True
        Me.HideMainContrls.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HideMainContrls.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HideMainContrls.Location = New System.Drawing.Point(603, 35)
        Me.HideMainContrls.Name = "HideMainContrls"
        Me.HideMainContrls.Size = New System.Drawing.Size(153, 17)
        Me.HideMainContrls.TabIndex = 1654
        Me.HideMainContrls.Text = "Hide Main Controllers Icons"
        Me.ToolTip1.SetToolTip(Me.HideMainContrls, "Ocultar los Iconos del Controlador Principal.")
        Me.HideMainContrls.UseVisualStyleBackColor = True
        '
        'MinimizeMainContr
        '
        Me.MinimizeMainContr.AutoSize = True
        Me.MinimizeMainContr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MinimizeMainContr.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimizeMainContr.Location = New System.Drawing.Point(603, 50)
        Me.MinimizeMainContr.Name = "MinimizeMainContr"
        Me.MinimizeMainContr.Size = New System.Drawing.Size(142, 17)
        Me.MinimizeMainContr.TabIndex = 1653
        Me.MinimizeMainContr.Text = "Minimize Main Controller"
        Me.ToolTip1.SetToolTip(Me.MinimizeMainContr, "Minimizar el Controlador Principal.")
        Me.MinimizeMainContr.UseVisualStyleBackColor = True
        '
        'RszPicsMnFrmRdWth2
        '
        Me.RszPicsMnFrmRdWth2.AutoSize = True
        Me.RszPicsMnFrmRdWth2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RszPicsMnFrmRdWth2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RszPicsMnFrmRdWth2.Location = New System.Drawing.Point(18, 50)
        Me.RszPicsMnFrmRdWth2.Name = "RszPicsMnFrmRdWth2"
        Me.RszPicsMnFrmRdWth2.Size = New System.Drawing.Size(157, 17)
        Me.RszPicsMnFrmRdWth2.TabIndex = 1652
        Me.RszPicsMnFrmRdWth2.Text = "Reduce Picture Frame Width"
        Me.ToolTip1.SetToolTip(Me.RszPicsMnFrmRdWth2, "Reducir los tamaños de los cuadros" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de la Pantalla Externa.")
        Me.RszPicsMnFrmRdWth2.UseVisualStyleBackColor = True
        '
        'RszPicsMnFrmWth1
        '
        Me.RszPicsMnFrmWth1.AutoSize = True
        Me.RszPicsMnFrmWth1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RszPicsMnFrmWth1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RszPicsMnFrmWth1.Location = New System.Drawing.Point(18, 35)
        Me.RszPicsMnFrmWth1.Name = "RszPicsMnFrmWth1"
        Me.RszPicsMnFrmWth1.Size = New System.Drawing.Size(162, 17)
        Me.RszPicsMnFrmWth1.TabIndex = 1651
        Me.RszPicsMnFrmWth1.Text = "Enlarge Pictures Frame Width"
        Me.ToolTip1.SetToolTip(Me.RszPicsMnFrmWth1, "Agrandar los Tamaños de los Cuadros" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de la Pantalla Externa." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.RszPicsMnFrmWth1.UseVisualStyleBackColor = True
        '
        'PicsFrmsRdWidth2
        '
        Me.PicsFrmsRdWidth2.AutoSize = True
        Me.PicsFrmsRdWidth2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicsFrmsRdWidth2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicsFrmsRdWidth2.Location = New System.Drawing.Point(18, 137)
        Me.PicsFrmsRdWidth2.Name = "PicsFrmsRdWidth2"
        Me.PicsFrmsRdWidth2.Size = New System.Drawing.Size(162, 17)
        Me.PicsFrmsRdWidth2.TabIndex = 1650
        Me.PicsFrmsRdWidth2.Text = "Reduce Pictures Frame Width"
        Me.ToolTip1.SetToolTip(Me.PicsFrmsRdWidth2, "Reducir el Ancho de los Cuadros.")
        Me.PicsFrmsRdWidth2.UseVisualStyleBackColor = True
        '
        'PicsFrmsEnlWidth1
        '
        Me.PicsFrmsEnlWidth1.AutoSize = True
        Me.PicsFrmsEnlWidth1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicsFrmsEnlWidth1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicsFrmsEnlWidth1.Location = New System.Drawing.Point(18, 122)
        Me.PicsFrmsEnlWidth1.Name = "PicsFrmsEnlWidth1"
        Me.PicsFrmsEnlWidth1.Size = New System.Drawing.Size(162, 17)
        Me.PicsFrmsEnlWidth1.TabIndex = 23
        Me.PicsFrmsEnlWidth1.Text = "Enlarge Pictures Frame Width"
        Me.ToolTip1.SetToolTip(Me.PicsFrmsEnlWidth1, "Agrandar el ancho de los cuadros.")
        Me.PicsFrmsEnlWidth1.UseVisualStyleBackColor = True
        '
        'Label395
        '
        Me.Label395.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label395.AutoSize = True
        Me.Label395.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label395.Location = New System.Drawing.Point(630, 56)
        Me.Label395.Name = "Label395"
        Me.Label395.Size = New System.Drawing.Size(0, 13)
        Me.Label395.TabIndex = 98
        '
        'RszPlayersListsHeight1
        '
        Me.RszPlayersListsHeight1.AutoSize = True
        Me.RszPlayersListsHeight1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RszPlayersListsHeight1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RszPlayersListsHeight1.Location = New System.Drawing.Point(334, 152)
        Me.RszPlayersListsHeight1.Name = "RszPlayersListsHeight1"
        Me.RszPlayersListsHeight1.Size = New System.Drawing.Size(152, 17)
        Me.RszPlayersListsHeight1.TabIndex = 1675
        Me.RszPlayersListsHeight1.Text = "Enlarge Players Lists Height"
        Me.ToolTip1.SetToolTip(Me.RszPlayersListsHeight1, "Agrandar la altura de los listados de Selecciones.")
        Me.RszPlayersListsHeight1.UseVisualStyleBackColor = True
        '
        'TrackInfoTableLayoutPanel
        '
        Me.TrackInfoTableLayoutPanel.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TrackInfoTableLayoutPanel.ColumnCount = 9
        Me.TrackInfoTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TrackInfoTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TrackInfoTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TrackInfoTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TrackInfoTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TrackInfoTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TrackInfoTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TrackInfoTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TrackInfoTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.Label221, 0, 0)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.Label219, 0, 5)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.Label218, 0, 4)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.Label13, 0, 1)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.Label79, 0, 2)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.FadeOverride, 0, 3)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.Label85, 1, 0)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.Label84, 2, 0)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.SongsMinutes, 1, 1)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.SongsMinutes2, 2, 1)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.Label88, 3, 0)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.SongsMinutes3, 3, 1)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.Label87, 4, 0)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.SongsMinutes4, 4, 1)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.Label86, 5, 0)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.SongsMinutes5, 5, 1)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.Label89, 6, 0)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.SongsMinutes6, 6, 1)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.Label90, 7, 0)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.SongsMinutes7, 7, 1)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.Label91, 8, 0)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.SongsMinutes8, 8, 1)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.SongsTimeLeft, 1, 2)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.SongsTimeLeft2, 2, 2)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.SongsTimeLeft3, 3, 2)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.SongsTimeLeft4, 4, 2)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.SongsTimeLeft5, 5, 2)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.SongsTimeLeft6, 6, 2)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.SongsTimeLeft7, 7, 2)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.SongMaxSeconds, 1, 3)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.SongMaxSeconds2, 2, 3)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.SongMaxSeconds3, 3, 3)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.SongMaxSeconds4, 4, 3)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.SongMaxSeconds5, 5, 3)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.SongMaxSeconds6, 6, 3)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.SongMaxSeconds7, 7, 3)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.SongMaxSeconds8, 8, 3)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.SongsCurrentStatus, 1, 4)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.SongsCurrentStatus2, 2, 4)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.SongsCurrentStatus3, 3, 4)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.SongsCurrentStatus4, 4, 4)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.SongsCurrentStatus5, 5, 4)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.SongsCurrentStatus6, 6, 4)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.SongsCurrentStatus7, 7, 4)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.SongsCurrentStatus8, 8, 4)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.FadesInTime, 1, 5)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.FadesInTime2, 2, 5)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.FadesInTime3, 3, 5)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.FadesInTime4, 4, 5)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.FadesInTime5, 5, 5)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.FadesInTime6, 6, 5)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.FadesInTime7, 7, 5)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.FadesInTime8, 8, 5)
        Me.TrackInfoTableLayoutPanel.Controls.Add(Me.SongsTimeLeft8, 8, 2)
        Me.TrackInfoTableLayoutPanel.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TrackInfoTableLayoutPanel.Location = New System.Drawing.Point(0, 0)
        Me.TrackInfoTableLayoutPanel.Name = "TrackInfoTableLayoutPanel"
        Me.TrackInfoTableLayoutPanel.RowCount = 6
        Me.TrackInfoTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 52.0!))
        Me.TrackInfoTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 48.0!))
        Me.TrackInfoTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TrackInfoTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TrackInfoTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TrackInfoTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TrackInfoTableLayoutPanel.Size = New System.Drawing.Size(0, 0)
        Me.TrackInfoTableLayoutPanel.TabIndex = 0
        '
        'Label221
        '
        Me.Label221.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label221.AutoSize = True
        Me.Label221.BackColor = System.Drawing.Color.Transparent
        Me.Label221.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label221.ForeColor = System.Drawing.Color.PeachPuff
        Me.Label221.Location = New System.Drawing.Point(4, 1)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(107, 1)
        Me.Label221.TabIndex = 1524
        Me.Label221.Text = "Player / Reproductor:"
        Me.Label221.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label219
        '
        Me.Label219.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label219.AutoSize = True
        Me.Label219.BackColor = System.Drawing.Color.Transparent
        Me.Label219.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label219.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label219.ForeColor = System.Drawing.Color.White
        Me.Label219.Location = New System.Drawing.Point(4, -19)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(160, 13)
        Me.Label219.TabIndex = 1525
        Me.Label219.Text = "Fade Override / Tiempo Anulado:"
        '
        'Label218
        '
        Me.Label218.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label218.AutoSize = True
        Me.Label218.BackColor = System.Drawing.Color.Transparent
        Me.Label218.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label218.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label218.ForeColor = System.Drawing.Color.White
        Me.Label218.Location = New System.Drawing.Point(4, -52)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(165, 13)
        Me.Label218.TabIndex = 1524
        Me.Label218.Text = "Current Status / Estado Corriente:"
        '
        'Label13
        '
        Me.Label13.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(4, -64)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(176, 1)
        Me.Label13.TabIndex = 1191
        Me.Label13.Text = "Selection Time / Duración Selección:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label79
        '
        Me.Label79.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.White
        Me.Label79.Location = New System.Drawing.Point(4, -116)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(137, 13)
        Me.Label79.TabIndex = 1192
        Me.Label79.Text = "Time left / Tiempo restante:"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FadeOverride
        '
        Me.FadeOverride.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.FadeOverride.AutoSize = True
        Me.FadeOverride.BackColor = System.Drawing.Color.Transparent
        Me.FadeOverride.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FadeOverride.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FadeOverride.ForeColor = System.Drawing.Color.White
        Me.FadeOverride.Location = New System.Drawing.Point(4, -85)
        Me.FadeOverride.Name = "FadeOverride"
        Me.FadeOverride.Size = New System.Drawing.Size(218, 13)
        Me.FadeOverride.TabIndex = 1247
        Me.FadeOverride.Text = "Selections Minutes / Minutos de la Selección:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label85
        '
        Me.Label85.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.White
        Me.Label85.Location = New System.Drawing.Point(229, 1)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(1, 1)
        Me.Label85.TabIndex = 1205
        Me.Label85.Text = "1:"
        '
        'Label84
        '
        Me.Label84.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.White
        Me.Label84.Location = New System.Drawing.Point(201, 1)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(1, 1)
        Me.Label84.TabIndex = 1206
        Me.Label84.Text = "2:"
        '
        'SongsMinutes
        '
        Me.SongsMinutes.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SongsMinutes.AutoSize = True
        Me.SongsMinutes.BackColor = System.Drawing.Color.Transparent
        Me.SongsMinutes.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SongsMinutes.ForeColor = System.Drawing.Color.White
        Me.SongsMinutes.Location = New System.Drawing.Point(229, -64)
        Me.SongsMinutes.Name = "SongsMinutes"
        Me.SongsMinutes.Size = New System.Drawing.Size(1, 1)
        Me.SongsMinutes.TabIndex = 1188
        Me.SongsMinutes.Text = "M"
        Me.SongsMinutes.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SongsMinutes2
        '
        Me.SongsMinutes2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SongsMinutes2.AutoSize = True
        Me.SongsMinutes2.BackColor = System.Drawing.Color.Transparent
        Me.SongsMinutes2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SongsMinutes2.ForeColor = System.Drawing.Color.White
        Me.SongsMinutes2.Location = New System.Drawing.Point(201, -64)
        Me.SongsMinutes2.Name = "SongsMinutes2"
        Me.SongsMinutes2.Size = New System.Drawing.Size(1, 1)
        Me.SongsMinutes2.TabIndex = 1208
        Me.SongsMinutes2.Text = "M"
        Me.SongsMinutes2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label88
        '
        Me.Label88.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.Color.Transparent
        Me.Label88.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.White
        Me.Label88.Location = New System.Drawing.Point(173, 1)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(1, 1)
        Me.Label88.TabIndex = 1207
        Me.Label88.Text = "3:"
        '
        'SongsMinutes3
        '
        Me.SongsMinutes3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SongsMinutes3.AutoSize = True
        Me.SongsMinutes3.BackColor = System.Drawing.Color.Transparent
        Me.SongsMinutes3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SongsMinutes3.ForeColor = System.Drawing.Color.White
        Me.SongsMinutes3.Location = New System.Drawing.Point(173, -64)
        Me.SongsMinutes3.Name = "SongsMinutes3"
        Me.SongsMinutes3.Size = New System.Drawing.Size(1, 1)
        Me.SongsMinutes3.TabIndex = 1212
        Me.SongsMinutes3.Text = "M"
        Me.SongsMinutes3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label87
        '
        Me.Label87.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label87.AutoSize = True
        Me.Label87.BackColor = System.Drawing.Color.Transparent
        Me.Label87.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.White
        Me.Label87.Location = New System.Drawing.Point(145, 1)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(1, 1)
        Me.Label87.TabIndex = 1208
        Me.Label87.Text = "4:"
        '
        'SongsMinutes4
        '
        Me.SongsMinutes4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SongsMinutes4.AutoSize = True
        Me.SongsMinutes4.BackColor = System.Drawing.Color.Transparent
        Me.SongsMinutes4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SongsMinutes4.ForeColor = System.Drawing.Color.White
        Me.SongsMinutes4.Location = New System.Drawing.Point(145, -64)
        Me.SongsMinutes4.Name = "SongsMinutes4"
        Me.SongsMinutes4.Size = New System.Drawing.Size(1, 1)
        Me.SongsMinutes4.TabIndex = 1216
        Me.SongsMinutes4.Text = "M"
        Me.SongsMinutes4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label86
        '
        Me.Label86.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.White
        Me.Label86.Location = New System.Drawing.Point(117, 1)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(1, 1)
        Me.Label86.TabIndex = 1209
        Me.Label86.Text = "5:"
        '
        'SongsMinutes5
        '
        Me.SongsMinutes5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SongsMinutes5.AutoSize = True
        Me.SongsMinutes5.BackColor = System.Drawing.Color.Transparent
        Me.SongsMinutes5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SongsMinutes5.ForeColor = System.Drawing.Color.White
        Me.SongsMinutes5.Location = New System.Drawing.Point(117, -64)
        Me.SongsMinutes5.Name = "SongsMinutes5"
        Me.SongsMinutes5.Size = New System.Drawing.Size(1, 1)
        Me.SongsMinutes5.TabIndex = 1220
        Me.SongsMinutes5.Text = "M"
        Me.SongsMinutes5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label89
        '
        Me.Label89.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label89.AutoSize = True
        Me.Label89.BackColor = System.Drawing.Color.Transparent
        Me.Label89.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.White
        Me.Label89.Location = New System.Drawing.Point(89, 1)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(1, 1)
        Me.Label89.TabIndex = 1210
        Me.Label89.Text = "6:"
        '
        'SongsMinutes6
        '
        Me.SongsMinutes6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SongsMinutes6.AutoSize = True
        Me.SongsMinutes6.BackColor = System.Drawing.Color.Transparent
        Me.SongsMinutes6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SongsMinutes6.ForeColor = System.Drawing.Color.White
        Me.SongsMinutes6.Location = New System.Drawing.Point(89, -64)
        Me.SongsMinutes6.Name = "SongsMinutes6"
        Me.SongsMinutes6.Size = New System.Drawing.Size(1, 1)
        Me.SongsMinutes6.TabIndex = 1224
        Me.SongsMinutes6.Text = "M"
        Me.SongsMinutes6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label90
        '
        Me.Label90.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label90.AutoSize = True
        Me.Label90.BackColor = System.Drawing.Color.Transparent
        Me.Label90.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.ForeColor = System.Drawing.Color.White
        Me.Label90.Location = New System.Drawing.Point(61, 1)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(1, 1)
        Me.Label90.TabIndex = 1212
        Me.Label90.Text = "7:"
        '
        'SongsMinutes7
        '
        Me.SongsMinutes7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SongsMinutes7.AutoSize = True
        Me.SongsMinutes7.BackColor = System.Drawing.Color.Transparent
        Me.SongsMinutes7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SongsMinutes7.ForeColor = System.Drawing.Color.White
        Me.SongsMinutes7.Location = New System.Drawing.Point(61, -64)
        Me.SongsMinutes7.Name = "SongsMinutes7"
        Me.SongsMinutes7.Size = New System.Drawing.Size(1, 1)
        Me.SongsMinutes7.TabIndex = 1228
        Me.SongsMinutes7.Text = "M"
        Me.SongsMinutes7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label91
        '
        Me.Label91.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.Color.Transparent
        Me.Label91.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.White
        Me.Label91.Location = New System.Drawing.Point(33, 1)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(1, 1)
        Me.Label91.TabIndex = 1211
        Me.Label91.Text = "8:"
        '
        'SongsMinutes8
        '
        Me.SongsMinutes8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SongsMinutes8.AutoSize = True
        Me.SongsMinutes8.BackColor = System.Drawing.Color.Transparent
        Me.SongsMinutes8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SongsMinutes8.ForeColor = System.Drawing.Color.White
        Me.SongsMinutes8.Location = New System.Drawing.Point(33, -64)
        Me.SongsMinutes8.Name = "SongsMinutes8"
        Me.SongsMinutes8.Size = New System.Drawing.Size(1, 1)
        Me.SongsMinutes8.TabIndex = 1232
        Me.SongsMinutes8.Text = "M"
        Me.SongsMinutes8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SongsTimeLeft
        '
        Me.SongsTimeLeft.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SongsTimeLeft.AutoSize = True
        Me.SongsTimeLeft.BackColor = System.Drawing.Color.Transparent
        Me.SongsTimeLeft.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SongsTimeLeft.ForeColor = System.Drawing.Color.White
        Me.SongsTimeLeft.Location = New System.Drawing.Point(229, -116)
        Me.SongsTimeLeft.MaximumSize = New System.Drawing.Size(29, 13)
        Me.SongsTimeLeft.Name = "SongsTimeLeft"
        Me.SongsTimeLeft.Size = New System.Drawing.Size(1, 13)
        Me.SongsTimeLeft.TabIndex = 1189
        Me.SongsTimeLeft.Text = "M:SS"
        Me.SongsTimeLeft.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SongsTimeLeft2
        '
        Me.SongsTimeLeft2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SongsTimeLeft2.AutoSize = True
        Me.SongsTimeLeft2.BackColor = System.Drawing.Color.Transparent
        Me.SongsTimeLeft2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SongsTimeLeft2.ForeColor = System.Drawing.Color.White
        Me.SongsTimeLeft2.Location = New System.Drawing.Point(201, -116)
        Me.SongsTimeLeft2.Name = "SongsTimeLeft2"
        Me.SongsTimeLeft2.Size = New System.Drawing.Size(1, 13)
        Me.SongsTimeLeft2.TabIndex = 1209
        Me.SongsTimeLeft2.Text = "M:SS"
        Me.SongsTimeLeft2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SongsTimeLeft3
        '
        Me.SongsTimeLeft3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SongsTimeLeft3.AutoSize = True
        Me.SongsTimeLeft3.BackColor = System.Drawing.Color.Transparent
        Me.SongsTimeLeft3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SongsTimeLeft3.ForeColor = System.Drawing.Color.White
        Me.SongsTimeLeft3.Location = New System.Drawing.Point(173, -116)
        Me.SongsTimeLeft3.Name = "SongsTimeLeft3"
        Me.SongsTimeLeft3.Size = New System.Drawing.Size(1, 13)
        Me.SongsTimeLeft3.TabIndex = 1213
        Me.SongsTimeLeft3.Text = "M:SS"
        Me.SongsTimeLeft3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SongsTimeLeft4
        '
        Me.SongsTimeLeft4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SongsTimeLeft4.AutoSize = True
        Me.SongsTimeLeft4.BackColor = System.Drawing.Color.Transparent
        Me.SongsTimeLeft4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SongsTimeLeft4.ForeColor = System.Drawing.Color.White
        Me.SongsTimeLeft4.Location = New System.Drawing.Point(145, -116)
        Me.SongsTimeLeft4.Name = "SongsTimeLeft4"
        Me.SongsTimeLeft4.Size = New System.Drawing.Size(1, 13)
        Me.SongsTimeLeft4.TabIndex = 1217
        Me.SongsTimeLeft4.Text = "M:SS"
        Me.SongsTimeLeft4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SongsTimeLeft5
        '
        Me.SongsTimeLeft5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SongsTimeLeft5.AutoSize = True
        Me.SongsTimeLeft5.BackColor = System.Drawing.Color.Transparent
        Me.SongsTimeLeft5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SongsTimeLeft5.ForeColor = System.Drawing.Color.White
        Me.SongsTimeLeft5.Location = New System.Drawing.Point(117, -116)
        Me.SongsTimeLeft5.Name = "SongsTimeLeft5"
        Me.SongsTimeLeft5.Size = New System.Drawing.Size(1, 13)
        Me.SongsTimeLeft5.TabIndex = 1221
        Me.SongsTimeLeft5.Text = "M:SS"
        Me.SongsTimeLeft5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SongsTimeLeft6
        '
        Me.SongsTimeLeft6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SongsTimeLeft6.AutoSize = True
        Me.SongsTimeLeft6.BackColor = System.Drawing.Color.Transparent
        Me.SongsTimeLeft6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SongsTimeLeft6.ForeColor = System.Drawing.Color.White
        Me.SongsTimeLeft6.Location = New System.Drawing.Point(89, -116)
        Me.SongsTimeLeft6.Name = "SongsTimeLeft6"
        Me.SongsTimeLeft6.Size = New System.Drawing.Size(1, 13)
        Me.SongsTimeLeft6.TabIndex = 1225
        Me.SongsTimeLeft6.Text = "M:SS"
        Me.SongsTimeLeft6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SongsTimeLeft7
        '
        Me.SongsTimeLeft7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SongsTimeLeft7.AutoSize = True
        Me.SongsTimeLeft7.BackColor = System.Drawing.Color.Transparent
        Me.SongsTimeLeft7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SongsTimeLeft7.ForeColor = System.Drawing.Color.White
        Me.SongsTimeLeft7.Location = New System.Drawing.Point(61, -116)
        Me.SongsTimeLeft7.Name = "SongsTimeLeft7"
        Me.SongsTimeLeft7.Size = New System.Drawing.Size(1, 13)
        Me.SongsTimeLeft7.TabIndex = 1229
        Me.SongsTimeLeft7.Text = "M:SS"
        Me.SongsTimeLeft7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    End Sub

End Class
