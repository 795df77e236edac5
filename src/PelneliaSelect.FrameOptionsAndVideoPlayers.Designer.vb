Partial Class PelneliaSelect
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'BorderStyle2
        '
        Me.BorderStyle2.TabIndex = 2013
        Me.BorderStyle2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BorderStyle2, "Change Picture Frame to Line Mode." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Cuadro de la Fotografía a " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Modo Lineal." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'LoadRandCreate
        '
        Me.LoadRandCreate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LoadRandCreate.BackColor = System.Drawing.Color.Black
        Me.LoadRandCreate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadRandCreate.Image = My.Resources.Resources.magicwand
        Me.LoadRandCreate.Location = New System.Drawing.Point(-69, 527)
        Me.LoadRandCreate.Name = "LoadRandCreate"
        Me.LoadRandCreate.Size = New System.Drawing.Size(9, 9)
        Me.LoadRandCreate.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LoadRandCreate.TabIndex = 2015
        Me.LoadRandCreate.TabStop = False
        Me.ToolTip1.SetToolTip(Me.LoadRandCreate, "Load the Pop Out Picture Frames Templates Changer." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar el Cambiador de Plantillas para los " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Marcos de las" &
        " Fotografías Saltantes.")
        '
        'BorderStyleNone
        '
        Me.BorderStyleNone.BackColor = System.Drawing.Color.Black
        Me.BorderStyleNone.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BorderStyleNone.Image = My.Resources.Resources.cancel
        Me.BorderStyleNone.Location = New System.Drawing.Point(68, 126)
        Me.BorderStyleNone.Name = "BorderStyleNone"
        Me.BorderStyleNone.Size = New System.Drawing.Size(14, 14)
        Me.BorderStyleNone.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.BorderStyleNone.TabIndex = 2014
        Me.BorderStyleNone.TabStop = False
        Me.ToolTip1.SetToolTip(Me.BorderStyleNone, "Change Picture Frame to Normal Mode." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Cuadro de la Fotografía a " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Modo Normal.")
        '
        'PicStyle4
        '
        Me.PicStyle4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PicStyle4.BackColor = System.Drawing.Color.Black
        Me.PicStyle4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicStyle4.Image = My.Resources.Resources.PlanePreview
        Me.PicStyle4.Location = New System.Drawing.Point(30, 81)
        Me.PicStyle4.Name = "PicStyle4"
        Me.PicStyle4.Size = New System.Drawing.Size(14, 14)
        Me.PicStyle4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicStyle4.TabIndex = 2011
        Me.PicStyle4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicStyle4, "Change to Picture to Tile Mode." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar la Fotografía a Modo Adorno." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PicStyle1
        '
        Me.PicStyle1.BackColor = System.Drawing.Color.Black
        Me.PicStyle1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicStyle1.Image = My.Resources.Resources.PlanePreview
        Me.PicStyle1.Location = New System.Drawing.Point(75, 81)
        Me.PicStyle1.Name = "PicStyle1"
        Me.PicStyle1.Size = New System.Drawing.Size(14, 14)
        Me.PicStyle1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicStyle1.TabIndex = 2008
        Me.PicStyle1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicStyle1, "Change Picture to Stretch Mode." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar la Fotografía a Modo Estirada.")
        '
        'PicStyle3
        '
        Me.PicStyle3.BackColor = System.Drawing.Color.Black
        Me.PicStyle3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicStyle3.Image = My.Resources.Resources.PlanePreview
        Me.PicStyle3.Location = New System.Drawing.Point(45, 81)
        Me.PicStyle3.Name = "PicStyle3"
        Me.PicStyle3.Size = New System.Drawing.Size(14, 14)
        Me.PicStyle3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicStyle3.TabIndex = 2010
        Me.PicStyle3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicStyle3, "Change to Picture to Zoom Mode." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar la Fotografía a Modo de Enfoque." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PicStyle2
        '
        Me.PicStyle2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PicStyle2.BackColor = System.Drawing.Color.Black
        Me.PicStyle2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicStyle2.Image = My.Resources.Resources.PlanePreview
        Me.PicStyle2.Location = New System.Drawing.Point(60, 81)
        Me.PicStyle2.Name = "PicStyle2"
        Me.PicStyle2.Size = New System.Drawing.Size(14, 14)
        Me.PicStyle2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicStyle2.TabIndex = 2009
        Me.PicStyle2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicStyle2, "Change to Picture to Center Mode." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar la Fotografía a Modo Centralizada." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Reuse
        '
        Me.Reuse.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Reuse.BackColor = System.Drawing.Color.Black
        Me.Reuse.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Reuse.Image = My.Resources.Resources.page_white_world
        Me.Reuse.Location = New System.Drawing.Point(-69, 539)
        Me.Reuse.Name = "Reuse"
        Me.Reuse.Size = New System.Drawing.Size(9, 9)
        Me.Reuse.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Reuse.TabIndex = 1977
        Me.Reuse.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Reuse, "Reuse the Picture and Texts Frames." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reusar los Cuadros de las " &
        "fotografías  y de los Textos.")
        '
        'LineEffects
        '
        Me.LineEffects.AutoSize = True
        Me.LineEffects.BackColor = System.Drawing.Color.Black
        Me.LineEffects.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LineEffects.FlatAppearance.BorderSize = 0
        Me.LineEffects.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LineEffects.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LineEffects.ForeColor = System.Drawing.Color.White
        Me.LineEffects.Location = New System.Drawing.Point(466, 249)
        Me.LineEffects.Name = "LineEffects"
        Me.LineEffects.Size = New System.Drawing.Size(98, 17)
        Me.LineEffects.TabIndex = 2006
        Me.LineEffects.Text = "  Line Effects         "
        Me.ToolTip1.SetToolTip(Me.LineEffects, "Use Line Effects." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Utilizar el Efectos de " &
        "Línea." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.LineEffects.UseVisualStyleBackColor = False
        '
        'ScenTxtChng2
        '
        Me.ScenTxtChng2.BackColor = System.Drawing.Color.White
        Me.ScenTxtChng2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ScenTxtChng2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScenTxtChng2.ForeColor = System.Drawing.Color.Black
        Me.ScenTxtChng2.Location = New System.Drawing.Point(544, 266)
        Me.ScenTxtChng2.MaxLength = 5
        Me.ScenTxtChng2.Name = "ScenTxtChng2"
        Me.ScenTxtChng2.Size = New System.Drawing.Size(30, 18)
        Me.ScenTxtChng2.TabIndex = 2004
        Me.ScenTxtChng2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.ScenTxtChng2, "Enter the Scenario Change Time in seconds. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar la sequencia de T" &
        "iempo que deseas que" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "cambie el escenario en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'FadeOutEffect
        '
        Me.FadeOutEffect.AutoSize = True
        Me.FadeOutEffect.BackColor = System.Drawing.Color.Black
        Me.FadeOutEffect.FlatAppearance.BorderSize = 0
        Me.FadeOutEffect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FadeOutEffect.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FadeOutEffect.ForeColor = System.Drawing.Color.White
        Me.FadeOutEffect.Location = New System.Drawing.Point(473, 233)
        Me.FadeOutEffect.Name = "FadeOutEffect"
        Me.FadeOutEffect.Size = New System.Drawing.Size(93, 17)
        Me.FadeOutEffect.TabIndex = 2003
        Me.FadeOutEffect.Text = "Fade Out Effect"
        Me.ToolTip1.SetToolTip(Me.FadeOutEffect, "Use Fade Out Effect." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Utilizar el Efecto de Des" &
        "vanecer.")
        Me.FadeOutEffect.UseVisualStyleBackColor = False
        '
        'PicBoxesRstSizes
        '
        Me.PicBoxesRstSizes.BackColor = System.Drawing.Color.Black
        Me.PicBoxesRstSizes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBoxesRstSizes.Image = My.Resources.Resources.bullet_add_2
        Me.PicBoxesRstSizes.Location = New System.Drawing.Point(517, 485)
        Me.PicBoxesRstSizes.Name = "PicBoxesRstSizes"
        Me.PicBoxesRstSizes.Size = New System.Drawing.Size(9, 9)
        Me.PicBoxesRstSizes.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicBoxesRstSizes.TabIndex = 1967
        Me.PicBoxesRstSizes.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicBoxesRstSizes, "Reset the Pictures Frames sizes to their orginal mode." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Resetear el tamaño de los " &
        "Marcos a su tamaño original.")
        '
        'ResizeIFrameInc
        '
        Me.ResizeIFrameInc.AutoSize = True
        Me.ResizeIFrameInc.BackColor = System.Drawing.Color.Black
        Me.ResizeIFrameInc.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ResizeIFrameInc.FlatAppearance.BorderSize = 0
        Me.ResizeIFrameInc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ResizeIFrameInc.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResizeIFrameInc.ForeColor = System.Drawing.Color.White
        Me.ResizeIFrameInc.Location = New System.Drawing.Point(469, 420)
        Me.ResizeIFrameInc.Name = "ResizeIFrameInc"
        Me.ResizeIFrameInc.Size = New System.Drawing.Size(52, 15)
        Me.ResizeIFrameInc.TabIndex = 1932
        Me.ResizeIFrameInc.Text = "Increase"
        Me.ResizeIFrameInc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.ResizeIFrameInc, "Increase Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Incrementar Tamaño." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ResizeIFrameInc.UseVisualStyleBackColor = False
        '
        'ResizeIFrameReduc
        '
        Me.ResizeIFrameReduc.AutoSize = True
        Me.ResizeIFrameReduc.BackColor = System.Drawing.Color.Black
        Me.ResizeIFrameReduc.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ResizeIFrameReduc.FlatAppearance.BorderSize = 0
        Me.ResizeIFrameReduc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ResizeIFrameReduc.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResizeIFrameReduc.ForeColor = System.Drawing.Color.White
        Me.ResizeIFrameReduc.Location = New System.Drawing.Point(469, 436)
        Me.ResizeIFrameReduc.Name = "ResizeIFrameReduc"
        Me.ResizeIFrameReduc.Size = New System.Drawing.Size(55, 15)
        Me.ResizeIFrameReduc.TabIndex = 1933
        Me.ResizeIFrameReduc.Text = "Decrease"
        Me.ResizeIFrameReduc.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.ResizeIFrameReduc, "Decrease Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Disminuir Tamaño." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ResizeIFrameReduc.UseVisualStyleBackColor = False
        '
        'PicOptionColor
        '
        Me.PicOptionColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicOptionColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicOptionColor.ForeColor = System.Drawing.Color.Maroon
        Me.PicOptionColor.Location = New System.Drawing.Point(506, 552)
        Me.PicOptionColor.MaxLength = 2
        Me.PicOptionColor.Name = "PicOptionColor"
        Me.PicOptionColor.Size = New System.Drawing.Size(15, 18)
        Me.PicOptionColor.TabIndex = 1938
        Me.PicOptionColor.Text = "1"
        Me.PicOptionColor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.PicOptionColor, "Enter a Picture Frame Number." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar el Número del Marco de Fotografía.")
        '
        'ChngInnerFrmClrs
        '
        Me.ChngInnerFrmClrs.BackColor = System.Drawing.Color.Transparent
        Me.ChngInnerFrmClrs.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChngInnerFrmClrs.Image = My.Resources.Resources.palette
        Me.ChngInnerFrmClrs.Location = New System.Drawing.Point(53, 173)
        Me.ChngInnerFrmClrs.Name = "ChngInnerFrmClrs"
        Me.ChngInnerFrmClrs.Size = New System.Drawing.Size(14, 14)
        Me.ChngInnerFrmClrs.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ChngInnerFrmClrs.TabIndex = 1939
        Me.ChngInnerFrmClrs.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ChngInnerFrmClrs, "Change the Frames Borders Color." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cam" &
        "biar el Color de los bordes del Cuadro.")
        '
        'RandHeights
        '
        Me.RandHeights.BackColor = System.Drawing.Color.YellowGreen
        Me.RandHeights.BackgroundImage = My.Resources.Resources.bullet_add_2
        Me.RandHeights.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RandHeights.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RandHeights.FlatAppearance.BorderSize = 0
        Me.RandHeights.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RandHeights.ForeColor = System.Drawing.Color.YellowGreen
        Me.RandHeights.Location = New System.Drawing.Point(479, 521)
        Me.RandHeights.Name = "RandHeights"
        Me.RandHeights.Size = New System.Drawing.Size(10, 10)
        Me.RandHeights.TabIndex = 1971
        Me.ToolTip1.SetToolTip(Me.RandHeights, "Resize all Frames heights randomly." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar al azar las a" &
        "lturas de todos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "los Marcos de las Fotografías.")
        Me.RandHeights.UseVisualStyleBackColor = False
        '
        'RandWidhts
        '
        Me.RandWidhts.BackColor = System.Drawing.Color.YellowGreen
        Me.RandWidhts.BackgroundImage = My.Resources.Resources.bullet_add_1
        Me.RandWidhts.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RandWidhts.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RandWidhts.FlatAppearance.BorderSize = 0
        Me.RandWidhts.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RandWidhts.ForeColor = System.Drawing.Color.YellowGreen
        Me.RandWidhts.Location = New System.Drawing.Point(479, 509)
        Me.RandWidhts.Name = "RandWidhts"
        Me.RandWidhts.Size = New System.Drawing.Size(10, 10)
        Me.RandWidhts.TabIndex = 1969
        Me.ToolTip1.SetToolTip(Me.RandWidhts, "Resize all Frames widths randomly." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar al azar los anc" &
        "hos de todos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "los Marcos de las Fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.RandWidhts.UseVisualStyleBackColor = False
        '
        'StopFrmResizing
        '
        Me.StopFrmResizing.AutoSize = True
        Me.StopFrmResizing.BackColor = System.Drawing.Color.Black
        Me.StopFrmResizing.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.StopFrmResizing.FlatAppearance.BorderSize = 0
        Me.StopFrmResizing.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StopFrmResizing.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StopFrmResizing.ForeColor = System.Drawing.Color.White
        Me.StopFrmResizing.Location = New System.Drawing.Point(535, 436)
        Me.StopFrmResizing.Name = "StopFrmResizing"
        Me.StopFrmResizing.Size = New System.Drawing.Size(42, 15)
        Me.StopFrmResizing.TabIndex = 1955
        Me.StopFrmResizing.Text = "None"
        Me.StopFrmResizing.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.StopFrmResizing, "Stop." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Detener." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.StopFrmResizing.UseVisualStyleBackColor = False
        '
        'RandSize
        '
        Me.RandSize.BackColor = System.Drawing.Color.YellowGreen
        Me.RandSize.BackgroundImage = My.Resources.Resources.bullet_add_1
        Me.RandSize.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RandSize.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RandSize.FlatAppearance.BorderSize = 0
        Me.RandSize.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RandSize.ForeColor = System.Drawing.Color.YellowGreen
        Me.RandSize.Location = New System.Drawing.Point(479, 485)
        Me.RandSize.Name = "RandSize"
        Me.RandSize.Size = New System.Drawing.Size(10, 10)
        Me.RandSize.TabIndex = 1964
        Me.ToolTip1.SetToolTip(Me.RandSize, "Resize all Frames randomly." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar al azar los tamañ" &
        "os de todos" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "los Marcos de las Fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.RandSize.UseVisualStyleBackColor = False
        '
        'RandLocation
        '
        Me.RandLocation.BackColor = System.Drawing.Color.YellowGreen
        Me.RandLocation.BackgroundImage = My.Resources.Resources.bullet_add_2
        Me.RandLocation.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RandLocation.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RandLocation.FlatAppearance.BorderSize = 0
        Me.RandLocation.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RandLocation.ForeColor = System.Drawing.Color.YellowGreen
        Me.RandLocation.Location = New System.Drawing.Point(479, 497)
        Me.RandLocation.Name = "RandLocation"
        Me.RandLocation.Size = New System.Drawing.Size(10, 10)
        Me.RandLocation.TabIndex = 1967
        Me.ToolTip1.SetToolTip(Me.RandLocation, "Locate all Frames randomly." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Localizar al azar todos lo" &
        "s Marcos de las Fotografías.")
        Me.RandLocation.UseVisualStyleBackColor = False
        '
        'ExpandMainPic
        '
        Me.ExpandMainPic.BackColor = System.Drawing.Color.Black
        Me.ExpandMainPic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ExpandMainPic.Image = My.Resources.Resources.frame_16xLG
        Me.ExpandMainPic.Location = New System.Drawing.Point(171, 164)
        Me.ExpandMainPic.Name = "ExpandMainPic"
        Me.ExpandMainPic.Size = New System.Drawing.Size(14, 14)
        Me.ExpandMainPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ExpandMainPic.TabIndex = 2037
        Me.ExpandMainPic.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ExpandMainPic, "Expand the Main Picture Frames Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Expandir el Tamaño del Marco de Fotografía Principal." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ContractMainPic
        '
        Me.ContractMainPic.BackColor = System.Drawing.Color.Black
        Me.ContractMainPic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ContractMainPic.Image = My.Resources.Resources.frame_16xMD
        Me.ContractMainPic.Location = New System.Drawing.Point(187, 164)
        Me.ContractMainPic.Name = "ContractMainPic"
        Me.ContractMainPic.Size = New System.Drawing.Size(14, 14)
        Me.ContractMainPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ContractMainPic.TabIndex = 2039
        Me.ContractMainPic.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ContractMainPic, "Contract the Main Picture Frames Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Contractar el Tamaño del Marco de Fotografía Principal." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ChangeMainPic
        '
        Me.ChangeMainPic.BackColor = System.Drawing.Color.Black
        Me.ChangeMainPic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChangeMainPic.Image = My.Resources.Resources.camera
        Me.ChangeMainPic.Location = New System.Drawing.Point(50, 201)
        Me.ChangeMainPic.Name = "ChangeMainPic"
        Me.ChangeMainPic.Size = New System.Drawing.Size(15, 14)
        Me.ChangeMainPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ChangeMainPic.TabIndex = 2040
        Me.ChangeMainPic.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ChangeMainPic, "Change the Main Picture." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Marco de la Fotografía Principal." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'MousePelnelia
        '
        Me.MousePelnelia.AutoSize = True
        Me.MousePelnelia.BackColor = System.Drawing.Color.Black
        Me.MousePelnelia.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MousePelnelia.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.MousePelnelia.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MousePelnelia.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MousePelnelia.ForeColor = System.Drawing.Color.White
        Me.MousePelnelia.Location = New System.Drawing.Point(89, 191)
        Me.MousePelnelia.Name = "MousePelnelia"
        Me.MousePelnelia.Size = New System.Drawing.Size(12, 11)
        Me.MousePelnelia.TabIndex = 2042
        Me.ToolTip1.SetToolTip(Me.MousePelnelia, "Do a Mouse Pelnelia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Haz un Pelnelia del Ratón." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.MousePelnelia.UseVisualStyleBackColor = False
        '
        'MouseX
        '
        Me.MouseX.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MouseX.Location = New System.Drawing.Point(47, 53)
        Me.MouseX.MaxLength = 100
        Me.MouseX.Name = "MouseX"
        Me.MouseX.Size = New System.Drawing.Size(55, 17)
        Me.MouseX.TabIndex = 1671
        Me.MouseX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.MouseX, "Enter External Navigating Web Timing." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Tiempo del Cronómetro" &
        " del Navegador Externo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'MouseY
        '
        Me.MouseY.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MouseY.Location = New System.Drawing.Point(47, 74)
        Me.MouseY.MaxLength = 100
        Me.MouseY.Name = "MouseY"
        Me.MouseY.Size = New System.Drawing.Size(55, 17)
        Me.MouseY.TabIndex = 1672
        Me.MouseY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.MouseY, "Enter External Navigating Web Timing." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Tiempo del Cronómetro" &
        " del Navegador Externo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'UserTime
        '
        Me.UserTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserTime.Location = New System.Drawing.Point(17, 161)
        Me.UserTime.MaxLength = 100
        Me.UserTime.Name = "UserTime"
        Me.UserTime.ReadOnly = True
        Me.UserTime.Size = New System.Drawing.Size(45, 17)
        Me.UserTime.TabIndex = 2047
        Me.UserTime.Text = "60"
        Me.UserTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.UserTime, "Enter External Navigating Web Timing in Seconds." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar T" &
        "iempo del Cronómetro del Navegador Externo en Segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'TimerVal
        '
        Me.TimerVal.AllowDrop = True
        Me.TimerVal.AutoSize = True
        Me.TimerVal.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TimerVal.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimerVal.ForeColor = System.Drawing.Color.White
        Me.TimerVal.Location = New System.Drawing.Point(65, 163)
        Me.TimerVal.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.TimerVal.MaximumSize = New System.Drawing.Size(45, 17)
        Me.TimerVal.Name = "TimerVal"
        Me.TimerVal.Size = New System.Drawing.Size(15, 12)
        Me.TimerVal.TabIndex = 2049
        Me.TimerVal.Tag = ""
        Me.TimerVal.Text = "60"
        Me.TimerVal.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.TimerVal, "A Change will happen within your view." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Un Cambio va ocurrir dentro de " &
        "su Panorama." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PreviewTheWebOff
        '
        Me.PreviewTheWebOff.AutoSize = True
        Me.PreviewTheWebOff.BackColor = System.Drawing.Color.Black
        Me.PreviewTheWebOff.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PreviewTheWebOff.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PreviewTheWebOff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PreviewTheWebOff.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviewTheWebOff.ForeColor = System.Drawing.Color.White
        Me.PreviewTheWebOff.Location = New System.Drawing.Point(89, 259)
        Me.PreviewTheWebOff.Name = "PreviewTheWebOff"
        Me.PreviewTheWebOff.Size = New System.Drawing.Size(12, 11)
        Me.PreviewTheWebOff.TabIndex = 2054
        Me.ToolTip1.SetToolTip(Me.PreviewTheWebOff, "Stop the Pelnelia Web Preview Display." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Detener la Vista Preliminar del" &
        " Panorama de Navegación.")
        Me.PreviewTheWebOff.UseVisualStyleBackColor = False
        '
        'PreviewTheWeb
        '
        Me.PreviewTheWeb.AutoSize = True
        Me.PreviewTheWeb.BackColor = System.Drawing.Color.Black
        Me.PreviewTheWeb.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PreviewTheWeb.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PreviewTheWeb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PreviewTheWeb.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PreviewTheWeb.ForeColor = System.Drawing.Color.White
        Me.PreviewTheWeb.Location = New System.Drawing.Point(89, 242)
        Me.PreviewTheWeb.Name = "PreviewTheWeb"
        Me.PreviewTheWeb.Size = New System.Drawing.Size(12, 11)
        Me.PreviewTheWeb.TabIndex = 2056
        Me.ToolTip1.SetToolTip(Me.PreviewTheWeb, "Start the Pelnelia Web Preview Display." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Comienza la Vista Preliminar d" &
        "el Panorama de Navegación." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PreviewTheWeb.UseVisualStyleBackColor = False
        '
        'StartPlayer
        '
        Me.StartPlayer.AutoSize = True
        Me.StartPlayer.BackColor = System.Drawing.Color.Black
        Me.StartPlayer.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.StartPlayer.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.StartPlayer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StartPlayer.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartPlayer.ForeColor = System.Drawing.Color.White
        Me.StartPlayer.Location = New System.Drawing.Point(89, 208)
        Me.StartPlayer.Name = "StartPlayer"
        Me.StartPlayer.Size = New System.Drawing.Size(12, 11)
        Me.StartPlayer.TabIndex = 2058
        Me.ToolTip1.SetToolTip(Me.StartPlayer, "Start the Pelnelia Media Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Comienza el Reproductor de Se" &
        "lecciones Pelnelia.")
        Me.StartPlayer.UseVisualStyleBackColor = False
        '
        'StopPlayer
        '
        Me.StopPlayer.AutoSize = True
        Me.StopPlayer.BackColor = System.Drawing.Color.Black
        Me.StopPlayer.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.StopPlayer.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.StopPlayer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StopPlayer.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StopPlayer.ForeColor = System.Drawing.Color.White
        Me.StopPlayer.Location = New System.Drawing.Point(89, 225)
        Me.StopPlayer.Name = "StopPlayer"
        Me.StopPlayer.Size = New System.Drawing.Size(12, 11)
        Me.StopPlayer.TabIndex = 2060
        Me.ToolTip1.SetToolTip(Me.StopPlayer, "Stop the Pelnelia Media Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Detener el Reproductor de Sele" &
        "cciones Pelnelia.")
        Me.StopPlayer.UseVisualStyleBackColor = False
        '
        'PelneliaShutdwn
        '
        Me.PelneliaShutdwn.AutoSize = True
        Me.PelneliaShutdwn.BackColor = System.Drawing.Color.Black
        Me.PelneliaShutdwn.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PelneliaShutdwn.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PelneliaShutdwn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PelneliaShutdwn.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PelneliaShutdwn.ForeColor = System.Drawing.Color.White
        Me.PelneliaShutdwn.Location = New System.Drawing.Point(89, 275)
        Me.PelneliaShutdwn.Name = "PelneliaShutdwn"
        Me.PelneliaShutdwn.Size = New System.Drawing.Size(12, 11)
        Me.PelneliaShutdwn.TabIndex = 2062
        Me.ToolTip1.SetToolTip(Me.PelneliaShutdwn, "Pelnelia Shutdown." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Salir de Pelnelia.")
        Me.PelneliaShutdwn.UseVisualStyleBackColor = False
        '
        'ComputerShutdown
        '
        Me.ComputerShutdown.AutoSize = True
        Me.ComputerShutdown.BackColor = System.Drawing.Color.Black
        Me.ComputerShutdown.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ComputerShutdown.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ComputerShutdown.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComputerShutdown.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComputerShutdown.ForeColor = System.Drawing.Color.White
        Me.ComputerShutdown.Location = New System.Drawing.Point(89, 291)
        Me.ComputerShutdown.Name = "ComputerShutdown"
        Me.ComputerShutdown.Size = New System.Drawing.Size(12, 11)
        Me.ComputerShutdown.TabIndex = 2064
        Me.ToolTip1.SetToolTip(Me.ComputerShutdown, "Shutdown your Computer." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Apagar su Computadora.")
        Me.ComputerShutdown.UseVisualStyleBackColor = False
        '
        'RepeatOperation
        '
        Me.RepeatOperation.AutoSize = True
        Me.RepeatOperation.BackColor = System.Drawing.Color.Black
        Me.RepeatOperation.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.RepeatOperation.FlatAppearance.BorderSize = 0
        Me.RepeatOperation.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RepeatOperation.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepeatOperation.ForeColor = System.Drawing.Color.White
        Me.RepeatOperation.Location = New System.Drawing.Point(44, 141)
        Me.RepeatOperation.Name = "RepeatOperation"
        Me.RepeatOperation.Size = New System.Drawing.Size(57, 17)
        Me.RepeatOperation.TabIndex = 2066
        Me.RepeatOperation.Text = "Repeat"
        Me.ToolTip1.SetToolTip(Me.RepeatOperation, "Timed Action Repeat." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Repetir la Acción Cronológica.")
        Me.RepeatOperation.UseVisualStyleBackColor = False
        '
        'PinLocation
        '
        Me.PinLocation.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PinLocation.BackColor = System.Drawing.Color.Black
        Me.PinLocation.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PinLocation.Image = My.Resources.Resources.Pin
        Me.PinLocation.Location = New System.Drawing.Point(25, 101)
        Me.PinLocation.Name = "PinLocation"
        Me.PinLocation.Size = New System.Drawing.Size(12, 10)
        Me.PinLocation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PinLocation.TabIndex = 2068
        Me.PinLocation.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PinLocation, "Load the Location Picker." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar" &
        " el Recogedor de Localización.")
        '
        'ToTrnOffTransp
        '
        Me.ToTrnOffTransp.BackColor = System.Drawing.Color.Transparent
        Me.ToTrnOffTransp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToTrnOffTransp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ToTrnOffTransp.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.ToTrnOffTransp.Image = My.Resources.Resources.eye
        Me.ToTrnOffTransp.Location = New System.Drawing.Point(7, 377)
        Me.ToTrnOffTransp.Name = "ToTrnOffTransp"
        Me.ToTrnOffTransp.Size = New System.Drawing.Size(14, 14)
        Me.ToTrnOffTransp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ToTrnOffTransp.TabIndex = 2045
        Me.ToTrnOffTransp.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ToTrnOffTransp, "Turn Transparency Off." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Apagar la Transparencia.")
        '
        'ForceBrowsShtdwn
        '
        Me.ForceBrowsShtdwn.BackColor = System.Drawing.Color.Black
        Me.ForceBrowsShtdwn.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.ForceBrowsShtdwn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ForceBrowsShtdwn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ForceBrowsShtdwn.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.ForceBrowsShtdwn.Image = My.Resources.Resources.ShaderUnit
        Me.ForceBrowsShtdwn.Location = New System.Drawing.Point(44, 267)
        Me.ForceBrowsShtdwn.Name = "ForceBrowsShtdwn"
        Me.ForceBrowsShtdwn.Size = New System.Drawing.Size(14, 14)
        Me.ForceBrowsShtdwn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ForceBrowsShtdwn.TabIndex = 2046
        Me.ForceBrowsShtdwn.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ForceBrowsShtdwn, "Force the Browser to Shutdown." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Apagar el Navegador Forzoz" &
        "amente.")
        '
        'RestoreBrwsr
        '
        Me.RestoreBrwsr.BackColor = System.Drawing.Color.Black
        Me.RestoreBrwsr.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.RestoreBrwsr.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.RestoreBrwsr.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RestoreBrwsr.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.RestoreBrwsr.Image = My.Resources.Resources.Shader_epx
        Me.RestoreBrwsr.Location = New System.Drawing.Point(61, 267)
        Me.RestoreBrwsr.Name = "RestoreBrwsr"
        Me.RestoreBrwsr.Size = New System.Drawing.Size(14, 14)
        Me.RestoreBrwsr.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RestoreBrwsr.TabIndex = 2047
        Me.RestoreBrwsr.TabStop = False
        Me.ToolTip1.SetToolTip(Me.RestoreBrwsr, "Restore the Browser." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Restaurar el Navegador.")
        '
        'CollageTrans
        '
        Me.CollageTrans.AutoSize = True
        Me.CollageTrans.BackColor = System.Drawing.Color.Black
        Me.CollageTrans.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CollageTrans.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.CollageTrans.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CollageTrans.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollageTrans.ForeColor = System.Drawing.Color.White
        Me.CollageTrans.Location = New System.Drawing.Point(17, 176)
        Me.CollageTrans.Name = "CollageTrans"
        Me.CollageTrans.Size = New System.Drawing.Size(86, 30)
        Me.CollageTrans.TabIndex = 2070
        Me.CollageTrans.Text = "Widgets" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Transparency"
        Me.ToolTip1.SetToolTip(Me.CollageTrans, "Activate Transparency on Pictures Collage and Links." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar Transparenci" &
        "a en las Fotografías de Collage y" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "los Enlaces.")
        Me.CollageTrans.UseVisualStyleBackColor = False
        '
        'PicsTopMode
        '
        Me.PicsTopMode.AutoSize = True
        Me.PicsTopMode.BackColor = System.Drawing.Color.Black
        Me.PicsTopMode.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PicsTopMode.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PicsTopMode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicsTopMode.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicsTopMode.ForeColor = System.Drawing.Color.White
        Me.PicsTopMode.Location = New System.Drawing.Point(22, 268)
        Me.PicsTopMode.Name = "PicsTopMode"
        Me.PicsTopMode.Size = New System.Drawing.Size(64, 30)
        Me.PicsTopMode.TabIndex = 2072
        Me.PicsTopMode.Text = "On Top" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mode       "
        Me.ToolTip1.SetToolTip(Me.PicsTopMode, "Activate Top Mode on Links." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar Modo Superior en los E" &
        "nlaces." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PicsTopMode.UseVisualStyleBackColor = False
        '
        'MainPicTransp
        '
        Me.MainPicTransp.AutoSize = True
        Me.MainPicTransp.BackColor = System.Drawing.Color.Black
        Me.MainPicTransp.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MainPicTransp.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.MainPicTransp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MainPicTransp.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainPicTransp.ForeColor = System.Drawing.Color.White
        Me.MainPicTransp.Location = New System.Drawing.Point(50, 146)
        Me.MainPicTransp.Name = "MainPicTransp"
        Me.MainPicTransp.Size = New System.Drawing.Size(12, 11)
        Me.MainPicTransp.TabIndex = 2074
        Me.ToolTip1.SetToolTip(Me.MainPicTransp, "Activate Transparency on the Main Picture." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar Transparenci" &
        "a en la Fotografía Principal." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.MainPicTransp.UseVisualStyleBackColor = False
        '
        'LoadAWidget
        '
        Me.LoadAWidget.BackColor = System.Drawing.Color.Black
        Me.LoadAWidget.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadAWidget.Image = My.Resources.Resources.hand_point
        Me.LoadAWidget.Location = New System.Drawing.Point(73, 146)
        Me.LoadAWidget.Name = "LoadAWidget"
        Me.LoadAWidget.Size = New System.Drawing.Size(15, 15)
        Me.LoadAWidget.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LoadAWidget.TabIndex = 2076
        Me.LoadAWidget.TabStop = False
        Me.ToolTip1.SetToolTip(Me.LoadAWidget, "Load a Link Widget Icon." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar un Icono de Enlace.")
        '
        'Frames
        '
        Me.Frames.AutoSize = True
        Me.Frames.BackColor = System.Drawing.Color.Black
        Me.Frames.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Frames.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Frames.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Frames.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frames.ForeColor = System.Drawing.Color.White
        Me.Frames.Location = New System.Drawing.Point(29, 292)
        Me.Frames.Name = "Frames"
        Me.Frames.Size = New System.Drawing.Size(56, 17)
        Me.Frames.TabIndex = 2070
        Me.Frames.Text = "On . Off"
        Me.ToolTip1.SetToolTip(Me.Frames, "Activate Frames." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar los Marcos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.Frames.UseVisualStyleBackColor = False
        '
        'VidPlay
        '
        Me.VidPlay.BackColor = System.Drawing.Color.Black
        Me.VidPlay.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VidPlay.Image = My.Resources.Resources.control_play
        Me.VidPlay.Location = New System.Drawing.Point(93, 14)
        Me.VidPlay.Name = "VidPlay"
        Me.VidPlay.Size = New System.Drawing.Size(16, 16)
        Me.VidPlay.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.VidPlay.TabIndex = 2074
        Me.VidPlay.TabStop = False
        Me.ToolTip1.SetToolTip(Me.VidPlay, "Play." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reproducir." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'VidStop
        '
        Me.VidStop.BackColor = System.Drawing.Color.Black
        Me.VidStop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VidStop.Image = My.Resources.Resources.control_stop
        Me.VidStop.Location = New System.Drawing.Point(75, 14)
        Me.VidStop.Name = "VidStop"
        Me.VidStop.Size = New System.Drawing.Size(16, 16)
        Me.VidStop.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.VidStop.TabIndex = 2075
        Me.VidStop.TabStop = False
        Me.ToolTip1.SetToolTip(Me.VidStop, "Stop." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Detener." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'RepeatVid
        '
        Me.RepeatVid.AutoSize = True
        Me.RepeatVid.BackColor = System.Drawing.Color.Black
        Me.RepeatVid.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RepeatVid.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.RepeatVid.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RepeatVid.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepeatVid.ForeColor = System.Drawing.Color.White
        Me.RepeatVid.Location = New System.Drawing.Point(41, 13)
        Me.RepeatVid.Name = "RepeatVid"
        Me.RepeatVid.Size = New System.Drawing.Size(29, 17)
        Me.RepeatVid.TabIndex = 2078
        Me.RepeatVid.Text = "R"
        Me.ToolTip1.SetToolTip(Me.RepeatVid, "Repeat Video." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Repetir Video." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.RepeatVid.UseVisualStyleBackColor = False
        '
        'VidMax
        '
        Me.VidMax.AutoSize = True
        Me.VidMax.BackColor = System.Drawing.Color.Black
        Me.VidMax.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.VidMax.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.VidMax.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.VidMax.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VidMax.ForeColor = System.Drawing.Color.White
        Me.VidMax.Location = New System.Drawing.Point(4, 13)
        Me.VidMax.Name = "VidMax"
        Me.VidMax.Size = New System.Drawing.Size(38, 17)
        Me.VidMax.TabIndex = 2079
        Me.VidMax.Text = "MV"
        Me.ToolTip1.SetToolTip(Me.VidMax, "Maximize Video Screen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Maximinar la Pantalla de Video." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.VidMax.UseVisualStyleBackColor = False
        '
        'TrackBar1
        '
        Me.TrackBar1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TrackBar1.Location = New System.Drawing.Point(1, 32)
        Me.TrackBar1.Maximum = 100
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TrackBar1.Size = New System.Drawing.Size(57, 45)
        Me.TrackBar1.TabIndex = 2080
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.None
        Me.ToolTip1.SetToolTip(Me.TrackBar1, "Player Volume." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Volumen del Reproductor." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'TrackBar2
        '
        Me.TrackBar2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TrackBar2.Location = New System.Drawing.Point(1, 32)
        Me.TrackBar2.Maximum = 100
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TrackBar2.Size = New System.Drawing.Size(57, 45)
        Me.TrackBar2.TabIndex = 2086
        Me.TrackBar2.TickStyle = System.Windows.Forms.TickStyle.None
        Me.ToolTip1.SetToolTip(Me.TrackBar2, "Player Volume." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Volumen del Reproductor." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'VidMax2
        '
        Me.VidMax2.AutoSize = True
        Me.VidMax2.BackColor = System.Drawing.Color.Black
        Me.VidMax2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.VidMax2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.VidMax2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.VidMax2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VidMax2.ForeColor = System.Drawing.Color.White
        Me.VidMax2.Location = New System.Drawing.Point(4, 12)
        Me.VidMax2.Name = "VidMax2"
        Me.VidMax2.Size = New System.Drawing.Size(38, 17)
        Me.VidMax2.TabIndex = 2085
        Me.VidMax2.Text = "MV"
        Me.ToolTip1.SetToolTip(Me.VidMax2, "Maximize Video Screen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Maximinar la Pantalla de Video." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.VidMax2.UseVisualStyleBackColor = False
        '
        'RepeatVid2
        '
        Me.RepeatVid2.AutoSize = True
        Me.RepeatVid2.BackColor = System.Drawing.Color.Black
        Me.RepeatVid2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RepeatVid2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.RepeatVid2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RepeatVid2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepeatVid2.ForeColor = System.Drawing.Color.White
        Me.RepeatVid2.Location = New System.Drawing.Point(41, 12)
        Me.RepeatVid2.Name = "RepeatVid2"
        Me.RepeatVid2.Size = New System.Drawing.Size(29, 17)
        Me.RepeatVid2.TabIndex = 2084
        Me.RepeatVid2.Text = "R"
        Me.ToolTip1.SetToolTip(Me.RepeatVid2, "Repeat Video." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Repetir Video." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.RepeatVid2.UseVisualStyleBackColor = False
        '
        'VidPlay2
        '
        Me.VidPlay2.BackColor = System.Drawing.Color.Black
        Me.VidPlay2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VidPlay2.Image = My.Resources.Resources.control_play
        Me.VidPlay2.Location = New System.Drawing.Point(94, 13)
        Me.VidPlay2.Name = "VidPlay2"
        Me.VidPlay2.Size = New System.Drawing.Size(16, 16)
        Me.VidPlay2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.VidPlay2.TabIndex = 2081
        Me.VidPlay2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.VidPlay2, "Play." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reproducir." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'VidStop2
        '
        Me.VidStop2.BackColor = System.Drawing.Color.Black
        Me.VidStop2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VidStop2.Image = My.Resources.Resources.control_stop
        Me.VidStop2.Location = New System.Drawing.Point(75, 13)
        Me.VidStop2.Name = "VidStop2"
        Me.VidStop2.Size = New System.Drawing.Size(16, 16)
        Me.VidStop2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.VidStop2.TabIndex = 2082
        Me.VidStop2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.VidStop2, "Stop." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Detener." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'TrackBar3
        '
        Me.TrackBar3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TrackBar3.Location = New System.Drawing.Point(1, 32)
        Me.TrackBar3.Maximum = 100
        Me.TrackBar3.Name = "TrackBar3"
        Me.TrackBar3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TrackBar3.Size = New System.Drawing.Size(57, 45)
        Me.TrackBar3.TabIndex = 2092
        Me.TrackBar3.TickStyle = System.Windows.Forms.TickStyle.None
        Me.ToolTip1.SetToolTip(Me.TrackBar3, "Player Volume." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Volumen del Reproductor." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'VidMax3
        '
        Me.VidMax3.AutoSize = True
        Me.VidMax3.BackColor = System.Drawing.Color.Black
        Me.VidMax3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.VidMax3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.VidMax3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.VidMax3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VidMax3.ForeColor = System.Drawing.Color.White
        Me.VidMax3.Location = New System.Drawing.Point(4, 13)
        Me.VidMax3.Name = "VidMax3"
        Me.VidMax3.Size = New System.Drawing.Size(38, 17)
        Me.VidMax3.TabIndex = 2091
        Me.VidMax3.Text = "MV"
        Me.ToolTip1.SetToolTip(Me.VidMax3, "Maximize Video Screen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Maximinar la Pantalla de Video." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.VidMax3.UseVisualStyleBackColor = False
        '
        'RepeatVid3
        '
        Me.RepeatVid3.AutoSize = True
        Me.RepeatVid3.BackColor = System.Drawing.Color.Black
        Me.RepeatVid3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RepeatVid3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.RepeatVid3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RepeatVid3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepeatVid3.ForeColor = System.Drawing.Color.White
        Me.RepeatVid3.Location = New System.Drawing.Point(41, 13)
        Me.RepeatVid3.Name = "RepeatVid3"
        Me.RepeatVid3.Size = New System.Drawing.Size(29, 17)
        Me.RepeatVid3.TabIndex = 2090
        Me.RepeatVid3.Text = "R"
        Me.ToolTip1.SetToolTip(Me.RepeatVid3, "Repeat Video." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Repetir Video." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.RepeatVid3.UseVisualStyleBackColor = False
        '
        'VidPlay3
        '
        Me.VidPlay3.BackColor = System.Drawing.Color.Black
        Me.VidPlay3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VidPlay3.Image = My.Resources.Resources.control_play
        Me.VidPlay3.Location = New System.Drawing.Point(94, 14)
        Me.VidPlay3.Name = "VidPlay3"
        Me.VidPlay3.Size = New System.Drawing.Size(16, 16)
        Me.VidPlay3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.VidPlay3.TabIndex = 2087
        Me.VidPlay3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.VidPlay3, "Play." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reproducir." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'VidStop3
        '
        Me.VidStop3.BackColor = System.Drawing.Color.Black
        Me.VidStop3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VidStop3.Image = My.Resources.Resources.control_stop
        Me.VidStop3.Location = New System.Drawing.Point(75, 14)
        Me.VidStop3.Name = "VidStop3"
        Me.VidStop3.Size = New System.Drawing.Size(16, 16)
        Me.VidStop3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.VidStop3.TabIndex = 2088
        Me.VidStop3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.VidStop3, "Stop." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Detener." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'TrackBar4
        '
        Me.TrackBar4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TrackBar4.Location = New System.Drawing.Point(1, 32)
        Me.TrackBar4.Maximum = 100
        Me.TrackBar4.Name = "TrackBar4"
        Me.TrackBar4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TrackBar4.Size = New System.Drawing.Size(57, 45)
        Me.TrackBar4.TabIndex = 2098
        Me.TrackBar4.TickStyle = System.Windows.Forms.TickStyle.None
        Me.ToolTip1.SetToolTip(Me.TrackBar4, "Player Volume." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Volumen del Reproductor." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'VidMax4
        '
        Me.VidMax4.AutoSize = True
        Me.VidMax4.BackColor = System.Drawing.Color.Black
        Me.VidMax4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.VidMax4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.VidMax4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.VidMax4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VidMax4.ForeColor = System.Drawing.Color.White
        Me.VidMax4.Location = New System.Drawing.Point(4, 12)
        Me.VidMax4.Name = "VidMax4"
        Me.VidMax4.Size = New System.Drawing.Size(38, 17)
        Me.VidMax4.TabIndex = 2097
        Me.VidMax4.Text = "MV"
        Me.ToolTip1.SetToolTip(Me.VidMax4, "Maximize Video Screen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Maximinar la Pantalla de Video." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.VidMax4.UseVisualStyleBackColor = False
        '
        'RepeatVid4
        '
        Me.RepeatVid4.AutoSize = True
        Me.RepeatVid4.BackColor = System.Drawing.Color.Black
        Me.RepeatVid4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
    End Sub

End Class
