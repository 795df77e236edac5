Partial Class PlayerControl
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DimGray
        Me.Panel1.Controls.Add(Me.TranspOn)
        Me.Panel1.Controls.Add(Me.TranspOff)
        Me.Panel1.Controls.Add(Me.BorderOn)
        Me.Panel1.Controls.Add(Me.BorderOff)
        Me.Panel1.Controls.Add(Me.ControlsAccess)
        Me.Panel1.Controls.Add(Me.ControlsAccessHide)
        Me.Panel1.Controls.Add(Me.nowplayingmnu)
        Me.Panel1.Controls.Add(Me.nowplayingmnuhider)
        Me.Panel1.Controls.Add(Me.ScrnTrkVolOn)
        Me.Panel1.Controls.Add(Me.ScrnTrkVolOff)
        Me.Panel1.Controls.Add(Me.TurnRandomOn)
        Me.Panel1.Controls.Add(Me.TurnRandomOff)
        Me.Panel1.Controls.Add(Me.MenuShrink)
        Me.Panel1.Controls.Add(Me.SetTextFrames)
        Me.Panel1.Controls.Add(Me.SearchSfiles)
        Me.Panel1.Controls.Add(Me.ClearSelecFiles)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.CallCollageI)
        Me.Panel1.Controls.Add(Me.CallCollageText)
        Me.Panel1.Controls.Add(Me.ShortenOptions)
        Me.Panel1.Controls.Add(Me.SendZoom)
        Me.Panel1.Controls.Add(Me.RemoveAllSelecR)
        Me.Panel1.Controls.Add(Me.EraseAllSelections)
        Me.Panel1.Controls.Add(Me.poweroff)
        Me.Panel1.Controls.Add(Me.LoadPage)
        Me.Panel1.Controls.Add(Me.addtoSenderList)
        Me.Panel1.Controls.Add(Me.PageEditor)
        Me.Panel1.Controls.Add(Me.GFDown)
        Me.Panel1.Controls.Add(Me.CompactSender)
        Me.Panel1.Controls.Add(Me.MinimizePC)
        Me.Panel1.Controls.Add(Me.CollageSenderClose)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.SizeAll
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(874, 58)
        Me.Panel1.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.Panel1, "Drag to move." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Arrastrar para mover.")
        '
        'TranspOn
        '
        Me.TranspOn.BackColor = System.Drawing.Color.DarkSlateGray
        Me.TranspOn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TranspOn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TranspOn.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TranspOn.ForeColor = System.Drawing.Color.White
        Me.TranspOn.Location = New System.Drawing.Point(4, 4)
        Me.TranspOn.Name = "TranspOn"
        Me.TranspOn.Size = New System.Drawing.Size(76, 22)
        Me.TranspOn.TabIndex = 0
        Me.TranspOn.Text = "Transparent"
        Me.TranspOn.UseVisualStyleBackColor = False
        '
        'TranspOff
        '
        Me.TranspOff.BackColor = System.Drawing.Color.DarkSlateGray
        Me.TranspOff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TranspOff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TranspOff.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TranspOff.ForeColor = System.Drawing.Color.White
        Me.TranspOff.Location = New System.Drawing.Point(82, 4)
        Me.TranspOff.Name = "TranspOff"
        Me.TranspOff.Size = New System.Drawing.Size(76, 22)
        Me.TranspOff.TabIndex = 1
        Me.TranspOff.Text = "Opaque"
        Me.TranspOff.UseVisualStyleBackColor = False
        '
        'BorderOn
        '
        Me.BorderOn.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BorderOn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BorderOn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BorderOn.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BorderOn.ForeColor = System.Drawing.Color.White
        Me.BorderOn.Location = New System.Drawing.Point(160, 4)
        Me.BorderOn.Name = "BorderOn"
        Me.BorderOn.Size = New System.Drawing.Size(76, 22)
        Me.BorderOn.TabIndex = 2
        Me.BorderOn.Text = "Border"
        Me.BorderOn.UseVisualStyleBackColor = False
        '
        'BorderOff
        '
        Me.BorderOff.BackColor = System.Drawing.Color.DarkSlateGray
        Me.BorderOff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BorderOff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BorderOff.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BorderOff.ForeColor = System.Drawing.Color.White
        Me.BorderOff.Location = New System.Drawing.Point(238, 4)
        Me.BorderOff.Name = "BorderOff"
        Me.BorderOff.Size = New System.Drawing.Size(76, 22)
        Me.BorderOff.TabIndex = 3
        Me.BorderOff.Text = "No Border"
        Me.BorderOff.UseVisualStyleBackColor = False
        '
        'ControlsAccess
        '
        Me.ControlsAccess.BackColor = System.Drawing.Color.DarkSlateGray
        Me.ControlsAccess.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ControlsAccess.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ControlsAccess.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ControlsAccess.ForeColor = System.Drawing.Color.White
        Me.ControlsAccess.Location = New System.Drawing.Point(316, 4)
        Me.ControlsAccess.Name = "ControlsAccess"
        Me.ControlsAccess.Size = New System.Drawing.Size(76, 22)
        Me.ControlsAccess.TabIndex = 4
        Me.ControlsAccess.Text = "Main Icons"
        Me.ControlsAccess.UseVisualStyleBackColor = False
        '
        'ControlsAccessHide
        '
        Me.ControlsAccessHide.BackColor = System.Drawing.Color.DarkSlateGray
        Me.ControlsAccessHide.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ControlsAccessHide.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ControlsAccessHide.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ControlsAccessHide.ForeColor = System.Drawing.Color.White
        Me.ControlsAccessHide.Location = New System.Drawing.Point(394, 4)
        Me.ControlsAccessHide.Name = "ControlsAccessHide"
        Me.ControlsAccessHide.Size = New System.Drawing.Size(76, 22)
        Me.ControlsAccessHide.TabIndex = 5
        Me.ControlsAccessHide.Text = "Hide Icons"
        Me.ControlsAccessHide.UseVisualStyleBackColor = False
        '
        'nowplayingmnu
        '
        Me.nowplayingmnu.BackColor = System.Drawing.Color.DarkSlateGray
        Me.nowplayingmnu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.nowplayingmnu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.nowplayingmnu.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nowplayingmnu.ForeColor = System.Drawing.Color.White
        Me.nowplayingmnu.Location = New System.Drawing.Point(472, 4)
        Me.nowplayingmnu.Name = "nowplayingmnu"
        Me.nowplayingmnu.Size = New System.Drawing.Size(76, 22)
        Me.nowplayingmnu.TabIndex = 6
        Me.nowplayingmnu.Text = "Players"
        Me.nowplayingmnu.UseVisualStyleBackColor = False
        '
        'nowplayingmnuhider
        '
        Me.nowplayingmnuhider.BackColor = System.Drawing.Color.DarkSlateGray
        Me.nowplayingmnuhider.Cursor = System.Windows.Forms.Cursors.Hand
        Me.nowplayingmnuhider.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.nowplayingmnuhider.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nowplayingmnuhider.ForeColor = System.Drawing.Color.White
        Me.nowplayingmnuhider.Location = New System.Drawing.Point(550, 4)
        Me.nowplayingmnuhider.Name = "nowplayingmnuhider"
        Me.nowplayingmnuhider.Size = New System.Drawing.Size(76, 22)
        Me.nowplayingmnuhider.TabIndex = 7
        Me.nowplayingmnuhider.Text = "Hide Players"
        Me.nowplayingmnuhider.UseVisualStyleBackColor = False
        '
        'ScrnTrkVolOn
        '
        Me.ScrnTrkVolOn.BackColor = System.Drawing.Color.DarkSlateGray
        Me.ScrnTrkVolOn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ScrnTrkVolOn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ScrnTrkVolOn.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScrnTrkVolOn.ForeColor = System.Drawing.Color.White
        Me.ScrnTrkVolOn.Location = New System.Drawing.Point(628, 4)
        Me.ScrnTrkVolOn.Name = "ScrnTrkVolOn"
        Me.ScrnTrkVolOn.Size = New System.Drawing.Size(76, 22)
        Me.ScrnTrkVolOn.TabIndex = 8
        Me.ScrnTrkVolOn.Text = "Screen Vol."
        Me.ScrnTrkVolOn.UseVisualStyleBackColor = False
        '
        'ScrnTrkVolOff
        '
        Me.ScrnTrkVolOff.BackColor = System.Drawing.Color.DarkSlateGray
        Me.ScrnTrkVolOff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ScrnTrkVolOff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ScrnTrkVolOff.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScrnTrkVolOff.ForeColor = System.Drawing.Color.White
        Me.ScrnTrkVolOff.Location = New System.Drawing.Point(706, 4)
        Me.ScrnTrkVolOff.Name = "ScrnTrkVolOff"
        Me.ScrnTrkVolOff.Size = New System.Drawing.Size(76, 22)
        Me.ScrnTrkVolOff.TabIndex = 9
        Me.ScrnTrkVolOff.Text = "Hide Vol."
        Me.ScrnTrkVolOff.UseVisualStyleBackColor = False
        '
        'TurnRandomOn
        '
        Me.TurnRandomOn.BackColor = System.Drawing.Color.DarkSlateGray
        Me.TurnRandomOn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TurnRandomOn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TurnRandomOn.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TurnRandomOn.ForeColor = System.Drawing.Color.White
        Me.TurnRandomOn.Location = New System.Drawing.Point(4, 31)
        Me.TurnRandomOn.Name = "TurnRandomOn"
        Me.TurnRandomOn.Size = New System.Drawing.Size(76, 22)
        Me.TurnRandomOn.TabIndex = 10
        Me.TurnRandomOn.Text = "Random"
        Me.TurnRandomOn.UseVisualStyleBackColor = False
        '
        'TurnRandomOff
        '
        Me.TurnRandomOff.BackColor = System.Drawing.Color.DarkSlateGray
        Me.TurnRandomOff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TurnRandomOff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TurnRandomOff.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TurnRandomOff.ForeColor = System.Drawing.Color.White
        Me.TurnRandomOff.Location = New System.Drawing.Point(82, 31)
        Me.TurnRandomOff.Name = "TurnRandomOff"
        Me.TurnRandomOff.Size = New System.Drawing.Size(76, 22)
        Me.TurnRandomOff.TabIndex = 11
        Me.TurnRandomOff.Text = "No Random"
        Me.TurnRandomOff.UseVisualStyleBackColor = False
        '
        'MenuShrink
        '
        Me.MenuShrink.BackColor = System.Drawing.Color.DarkSlateGray
        Me.MenuShrink.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MenuShrink.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MenuShrink.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuShrink.ForeColor = System.Drawing.Color.White
        Me.MenuShrink.Location = New System.Drawing.Point(160, 31)
        Me.MenuShrink.Name = "MenuShrink"
        Me.MenuShrink.Size = New System.Drawing.Size(76, 22)
        Me.MenuShrink.TabIndex = 12
        Me.MenuShrink.Text = "Shrink"
        Me.MenuShrink.UseVisualStyleBackColor = False
        '
        'SetTextFrames
        '
        Me.SetTextFrames.BackColor = System.Drawing.Color.DarkSlateGray
        Me.SetTextFrames.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SetTextFrames.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SetTextFrames.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetTextFrames.ForeColor = System.Drawing.Color.White
        Me.SetTextFrames.Location = New System.Drawing.Point(238, 31)
        Me.SetTextFrames.Name = "SetTextFrames"
        Me.SetTextFrames.Size = New System.Drawing.Size(76, 22)
        Me.SetTextFrames.TabIndex = 13
        Me.SetTextFrames.Text = "Text Frames"
        Me.SetTextFrames.UseVisualStyleBackColor = False
        '
        'SearchSfiles
        '
        Me.SearchSfiles.BackColor = System.Drawing.Color.DarkSlateGray
        Me.SearchSfiles.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SearchSfiles.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SearchSfiles.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchSfiles.ForeColor = System.Drawing.Color.White
        Me.SearchSfiles.Location = New System.Drawing.Point(316, 31)
        Me.SearchSfiles.Name = "SearchSfiles"
        Me.SearchSfiles.Size = New System.Drawing.Size(76, 22)
        Me.SearchSfiles.TabIndex = 14
        Me.SearchSfiles.Text = "Search Files"
        Me.SearchSfiles.UseVisualStyleBackColor = False
        '
        'ClearSelecFiles
        '
        Me.ClearSelecFiles.BackColor = System.Drawing.Color.Transparent
        Me.ClearSelecFiles.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ClearSelecFiles.FlatAppearance.BorderSize = 0
        Me.ClearSelecFiles.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ClearSelecFiles.Image = Global.PELNELIA.My.Resources.Resources.StatusAnnotation_No_16xLGa
        Me.ClearSelecFiles.Location = New System.Drawing.Point(394, 32)
        Me.ClearSelecFiles.Name = "ClearSelecFiles"
        Me.ClearSelecFiles.Size = New System.Drawing.Size(22, 20)
        Me.ClearSelecFiles.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.ClearSelecFiles, "Clear all the lists." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Borrar todos los listados.")
        Me.ClearSelecFiles.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label2.Location = New System.Drawing.Point(418, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 13)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Reset"
        '
        'CallCollageI
        '
        Me.CallCollageI.BackColor = System.Drawing.Color.Transparent
        Me.CallCollageI.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CallCollageI.Image = Global.PELNELIA.My.Resources.Resources.photo
        Me.CallCollageI.Location = New System.Drawing.Point(460, 34)
        Me.CallCollageI.Name = "CallCollageI"
        Me.CallCollageI.Size = New System.Drawing.Size(16, 16)
        Me.CallCollageI.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CallCollageI.TabIndex = 17
        Me.CallCollageI.TabStop = False
        '
        'CallCollageText
        '
        Me.CallCollageText.BackColor = System.Drawing.Color.Transparent
        Me.CallCollageText.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CallCollageText.Image = Global.PELNELIA.My.Resources.Resources.font
        Me.CallCollageText.Location = New System.Drawing.Point(482, 34)
        Me.CallCollageText.Name = "CallCollageText"
        Me.CallCollageText.Size = New System.Drawing.Size(16, 16)
        Me.CallCollageText.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CallCollageText.TabIndex = 18
        Me.CallCollageText.TabStop = False
        '
        'ShortenOptions
        '
        Me.ShortenOptions.BackColor = System.Drawing.Color.Transparent
        Me.ShortenOptions.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ShortenOptions.Image = Global.PELNELIA.My.Resources.Resources.application_get
        Me.ShortenOptions.Location = New System.Drawing.Point(504, 34)
        Me.ShortenOptions.Name = "ShortenOptions"
        Me.ShortenOptions.Size = New System.Drawing.Size(16, 16)
        Me.ShortenOptions.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ShortenOptions.TabIndex = 19
        Me.ShortenOptions.TabStop = False
        '
        'SendZoom
        '
        Me.SendZoom.BackColor = System.Drawing.Color.Transparent
        Me.SendZoom.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SendZoom.Image = Global.PELNELIA.My.Resources.Resources.magnifier_zoom_in
        Me.SendZoom.Location = New System.Drawing.Point(526, 34)
        Me.SendZoom.Name = "SendZoom"
        Me.SendZoom.Size = New System.Drawing.Size(16, 16)
        Me.SendZoom.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SendZoom.TabIndex = 20
        Me.SendZoom.TabStop = False
        '
        'RemoveAllSelecR
        '
        Me.RemoveAllSelecR.BackColor = System.Drawing.Color.Transparent
        Me.RemoveAllSelecR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RemoveAllSelecR.Image = Global.PELNELIA.My.Resources.Resources.hp_mediaplayera
        Me.RemoveAllSelecR.Location = New System.Drawing.Point(548, 34)
        Me.RemoveAllSelecR.Name = "RemoveAllSelecR"
        Me.RemoveAllSelecR.Size = New System.Drawing.Size(16, 16)
        Me.RemoveAllSelecR.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RemoveAllSelecR.TabIndex = 21
        Me.RemoveAllSelecR.TabStop = False
        '
        'EraseAllSelections
        '
        Me.EraseAllSelections.BackColor = System.Drawing.Color.Transparent
        Me.EraseAllSelections.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EraseAllSelections.Image = Global.PELNELIA.My.Resources.Resources.application_delete
        Me.EraseAllSelections.Location = New System.Drawing.Point(570, 34)
        Me.EraseAllSelections.Name = "EraseAllSelections"
        Me.EraseAllSelections.Size = New System.Drawing.Size(16, 16)
        Me.EraseAllSelections.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.EraseAllSelections.TabIndex = 22
        Me.EraseAllSelections.TabStop = False
        '
        'poweroff
        '
        Me.poweroff.BackColor = System.Drawing.Color.Transparent
        Me.poweroff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.poweroff.Image = Global.PELNELIA.My.Resources.Resources.power_off
        Me.poweroff.Location = New System.Drawing.Point(592, 34)
        Me.poweroff.Name = "poweroff"
        Me.poweroff.Size = New System.Drawing.Size(16, 16)
        Me.poweroff.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.poweroff.TabIndex = 23
        Me.poweroff.TabStop = False
        '
        'LoadPage
        '
        Me.LoadPage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LoadPage.Location = New System.Drawing.Point(616, 33)
        Me.LoadPage.Name = "LoadPage"
        Me.LoadPage.Size = New System.Drawing.Size(176, 20)
        Me.LoadPage.TabIndex = 24
        Me.ToolTip1.SetToolTip(Me.LoadPage, "Web page address." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Dirección de la página web.")
        '
        'addtoSenderList
        '
        Me.addtoSenderList.BackColor = System.Drawing.Color.Transparent
        Me.addtoSenderList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.addtoSenderList.FlatAppearance.BorderSize = 0
        Me.addtoSenderList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addtoSenderList.Image = Global.PELNELIA.My.Resources.Resources.add
        Me.addtoSenderList.Location = New System.Drawing.Point(796, 34)
        Me.addtoSenderList.Name = "addtoSenderList"
        Me.addtoSenderList.Size = New System.Drawing.Size(18, 16)
        Me.addtoSenderList.TabIndex = 25
        Me.ToolTip1.SetToolTip(Me.addtoSenderList, "Add the address to List 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir la dirección al Listado 1.")
        Me.addtoSenderList.UseVisualStyleBackColor = False
        '
        'PageEditor
        '
        Me.PageEditor.BackColor = System.Drawing.Color.DarkSlateGray
        Me.PageEditor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PageEditor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PageEditor.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PageEditor.ForeColor = System.Drawing.Color.White
        Me.PageEditor.Location = New System.Drawing.Point(818, 31)
        Me.PageEditor.Name = "PageEditor"
        Me.PageEditor.Size = New System.Drawing.Size(52, 22)
        Me.PageEditor.TabIndex = 26
        Me.PageEditor.Text = "Open"
        Me.PageEditor.UseVisualStyleBackColor = False
        '
        'GFDown
        '
        Me.GFDown.BackColor = System.Drawing.Color.Transparent
        Me.GFDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GFDown.Image = Global.PELNELIA.My.Resources.Resources.application_put
        Me.GFDown.Location = New System.Drawing.Point(792, 7)
        Me.GFDown.Name = "GFDown"
        Me.GFDown.Size = New System.Drawing.Size(16, 16)
        Me.GFDown.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.GFDown.TabIndex = 27
        Me.GFDown.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GFDown, "Expand Options." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Expandir Opciones.")
        '
        'CompactSender
        '
        Me.CompactSender.BackColor = System.Drawing.Color.Transparent
        Me.CompactSender.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CompactSender.Image = Global.PELNELIA.My.Resources.Resources.arrow_left
        Me.CompactSender.Location = New System.Drawing.Point(812, 7)
        Me.CompactSender.Name = "CompactSender"
        Me.CompactSender.Size = New System.Drawing.Size(16, 16)
        Me.CompactSender.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CompactSender.TabIndex = 28
        Me.CompactSender.TabStop = False
        '
        'MinimizePC
        '
        Me.MinimizePC.BackColor = System.Drawing.Color.Transparent
        Me.MinimizePC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MinimizePC.Image = Global.PELNELIA.My.Resources.Resources.minus
        Me.MinimizePC.Location = New System.Drawing.Point(832, 7)
        Me.MinimizePC.Name = "MinimizePC"
        Me.MinimizePC.Size = New System.Drawing.Size(16, 16)
        Me.MinimizePC.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MinimizePC.TabIndex = 29
        Me.MinimizePC.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MinimizePC, "Minimize." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Minimizar.")
        '
        'CollageSenderClose
        '
        Me.CollageSenderClose.BackColor = System.Drawing.Color.Transparent
        Me.CollageSenderClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CollageSenderClose.Image = Global.PELNELIA.My.Resources.Resources.power_off
        Me.CollageSenderClose.Location = New System.Drawing.Point(852, 7)
        Me.CollageSenderClose.Name = "CollageSenderClose"
        Me.CollageSenderClose.Size = New System.Drawing.Size(16, 16)
        Me.CollageSenderClose.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CollageSenderClose.TabIndex = 30
        Me.CollageSenderClose.TabStop = False
        '
        'SenderGroupBox
        '
        Me.SenderGroupBox.BackColor = System.Drawing.Color.Black
        Me.SenderGroupBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SenderGroupBox.Controls.Add(Me.SenderListBox)
        Me.SenderGroupBox.ForeColor = System.Drawing.Color.White
        Me.SenderGroupBox.Location = New System.Drawing.Point(5, 61)
        Me.SenderGroupBox.Name = "SenderGroupBox"
        Me.SenderGroupBox.Size = New System.Drawing.Size(858, 190)
        Me.SenderGroupBox.TabIndex = 1
        Me.SenderGroupBox.TabStop = False
        Me.SenderGroupBox.Text = "List 1"
        '
        'SenderListBox
        '
        Me.SenderListBox.AllowDrop = True
        Me.SenderListBox.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SenderListBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SenderListBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SenderListBox.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SenderListBox.FormattingEnabled = True
        Me.SenderListBox.Location = New System.Drawing.Point(3, 16)
        Me.SenderListBox.Name = "SenderListBox"
        Me.SenderListBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SenderListBox.Size = New System.Drawing.Size(852, 171)
        Me.SenderListBox.TabIndex = 0
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.PiclistboxLbQty1)
        Me.GroupBox10.Controls.Add(Me.Label957)
        Me.GroupBox10.Controls.Add(Me.Label958)
        Me.GroupBox10.Controls.Add(Me.savePiclist1)
        Me.GroupBox10.Controls.Add(Me.Label959)
        Me.GroupBox10.Controls.Add(Me.Label960)
        Me.GroupBox10.Controls.Add(Me.Label963)
        Me.GroupBox10.Controls.Add(Me.PicSeladd1)
        Me.GroupBox10.Controls.Add(Me.PicSelSubtr1)
        Me.GroupBox10.Controls.Add(Me.SavedPicList1)
        Me.GroupBox10.Controls.Add(Me.MainPicTimmingTxt)
        Me.GroupBox10.Controls.Add(Me.SenderListFont)
        Me.GroupBox10.Controls.Add(Me.LoadSelecFiles)
        Me.GroupBox10.Controls.Add(Me.saveTxtList)
        Me.GroupBox10.Controls.Add(Me.Label1062)
        Me.GroupBox10.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox10.ForeColor = System.Drawing.Color.White
        Me.GroupBox10.Location = New System.Drawing.Point(5, 254)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(845, 51)
        Me.GroupBox10.TabIndex = 2
        Me.GroupBox10.TabStop = False
        '
        'PiclistboxLbQty1
        '
        Me.PiclistboxLbQty1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty1.AutoSize = True
        Me.PiclistboxLbQty1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty1.Location = New System.Drawing.Point(409, 21)
        Me.PiclistboxLbQty1.Name = "PiclistboxLbQty1"
        Me.PiclistboxLbQty1.Size = New System.Drawing.Size(10, 12)
        Me.PiclistboxLbQty1.TabIndex = 0
        Me.PiclistboxLbQty1.Text = "0"
        Me.ToolTip1.SetToolTip(Me.PiclistboxLbQty1, "Selections Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de selecciones.")
        '
        'Label957
        '
        Me.Label957.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label957.AutoSize = True
        Me.Label957.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label957.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label957.Location = New System.Drawing.Point(685, 22)
        Me.Label957.Name = "Label957"
        Me.Label957.Size = New System.Drawing.Size(48, 13)
        Me.Label957.TabIndex = 1
        Me.Label957.Text = "Save List"
        '
        'Label958
        '
        Me.Label958.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label958.AutoSize = True
        Me.Label958.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label958.ForeColor = System.Drawing.Color.White
        Me.Label958.Location = New System.Drawing.Point(93, 22)
        Me.Label958.Name = "Label958"
        Me.Label958.Size = New System.Drawing.Size(38, 13)
        Me.Label958.TabIndex = 2
        Me.Label958.Text = "Timing"
        '
        'savePiclist1
        '
        Me.savePiclist1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.savePiclist1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.savePiclist1.FlatAppearance.BorderSize = 0
        Me.savePiclist1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savePiclist1.Image = Global.PELNELIA.My.Resources.Resources.page_save
        Me.savePiclist1.Location = New System.Drawing.Point(667, 20)
        Me.savePiclist1.Name = "savePiclist1"
        Me.savePiclist1.Size = New System.Drawing.Size(15, 15)
        Me.savePiclist1.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.savePiclist1, "Guardar el listado de selecciones.")
        Me.savePiclist1.UseVisualStyleBackColor = True
        '
        'Label959
        '
        Me.Label959.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label959.AutoSize = True
        Me.Label959.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label959.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label959.Location = New System.Drawing.Point(482, 22)
        Me.Label959.Name = "Label959"
        Me.Label959.Size = New System.Drawing.Size(25, 13)
        Me.Label959.TabIndex = 4
        Me.Label959.Text = "Add"
        '
        'Label960
        '
        Me.Label960.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label960.AutoSize = True
        Me.Label960.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label960.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label960.Location = New System.Drawing.Point(533, 22)
        Me.Label960.Name = "Label960"
        Me.Label960.Size = New System.Drawing.Size(45, 13)
        Me.Label960.TabIndex = 5
        Me.Label960.Text = "Remove"
        '
        'Label963
        '
        Me.Label963.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label963.AutoSize = True
        Me.Label963.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label963.Location = New System.Drawing.Point(754, 22)
        Me.Label963.Name = "Label963"
        Me.Label963.Size = New System.Drawing.Size(49, 13)
        Me.Label963.TabIndex = 6
        Me.Label963.Text = "Load List"
        '
        'PicSeladd1
        '
        Me.PicSeladd1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSeladd1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSeladd1.FlatAppearance.BorderSize = 0
        Me.PicSeladd1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSeladd1.Image = Global.PELNELIA.My.Resources.Resources.add
        Me.PicSeladd1.Location = New System.Drawing.Point(462, 18)
        Me.PicSeladd1.Name = "PicSeladd1"
        Me.PicSeladd1.Size = New System.Drawing.Size(18, 18)
        Me.PicSeladd1.TabIndex = 7
        Me.PicSeladd1.UseVisualStyleBackColor = True
        '
        'PicSelSubtr1
        '
        Me.PicSelSubtr1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSubtr1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSubtr1.FlatAppearance.BorderSize = 0
        Me.PicSelSubtr1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSubtr1.Image = Global.PELNELIA.My.Resources.Resources.minus
        Me.PicSelSubtr1.Location = New System.Drawing.Point(512, 18)
        Me.PicSelSubtr1.Name = "PicSelSubtr1"
        Me.PicSelSubtr1.Size = New System.Drawing.Size(18, 18)
        Me.PicSelSubtr1.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.PicSelSubtr1, "Remover Selección.")
        Me.PicSelSubtr1.UseVisualStyleBackColor = True
        '
        'SavedPicList1
        '
        Me.SavedPicList1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SavedPicList1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SavedPicList1.FlatAppearance.BorderSize = 0
        Me.SavedPicList1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SavedPicList1.Image = Global.PELNELIA.My.Resources.Resources.application_add
        Me.SavedPicList1.Location = New System.Drawing.Point(734, 19)
        Me.SavedPicList1.Name = "SavedPicList1"
        Me.SavedPicList1.Size = New System.Drawing.Size(18, 18)
        Me.SavedPicList1.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.SavedPicList1, "Cargar el listado guardado de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "selecciones.")
        Me.SavedPicList1.UseVisualStyleBackColor = True
        '
        'MainPicTimmingTxt
        '
        Me.MainPicTimmingTxt.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MainPicTimmingTxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MainPicTimmingTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainPicTimmingTxt.Location = New System.Drawing.Point(58, 18)
        Me.MainPicTimmingTxt.MaxLength = 4
        Me.MainPicTimmingTxt.Name = "MainPicTimmingTxt"
        Me.MainPicTimmingTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MainPicTimmingTxt.Size = New System.Drawing.Size(32, 20)
        Me.MainPicTimmingTxt.TabIndex = 10
        Me.MainPicTimmingTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.MainPicTimmingTxt, "Entrar la sequencia del tiempo.")
        '
        'SenderListFont
        '
        Me.SenderListFont.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SenderListFont.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SenderListFont.FlatAppearance.BorderSize = 0
        Me.SenderListFont.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SenderListFont.Image = Global.PELNELIA.My.Resources.Resources.font
        Me.SenderListFont.Location = New System.Drawing.Point(143, 20)
        Me.SenderListFont.Name = "SenderListFont"
        Me.SenderListFont.Size = New System.Drawing.Size(15, 15)
        Me.SenderListFont.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.SenderListFont, "Tamaño y estilo de la letra" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del listado de selecciones.")
        Me.SenderListFont.UseVisualStyleBackColor = True
        '
        'LoadSelecFiles
        '
        Me.LoadSelecFiles.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LoadSelecFiles.BackColor = System.Drawing.Color.Transparent
        Me.LoadSelecFiles.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadSelecFiles.FlatAppearance.BorderSize = 0
        Me.LoadSelecFiles.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoadSelecFiles.Image = Global.PELNELIA.My.Resources.Resources.application_add
        Me.LoadSelecFiles.Location = New System.Drawing.Point(212, 22)
        Me.LoadSelecFiles.Name = "LoadSelecFiles"
        Me.LoadSelecFiles.Size = New System.Drawing.Size(13, 13)
        Me.LoadSelecFiles.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.LoadSelecFiles, "Load files." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar Archivos.")
        Me.LoadSelecFiles.UseVisualStyleBackColor = False
        '
        'saveTxtList
        '
        Me.saveTxtList.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.saveTxtList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.saveTxtList.FlatAppearance.BorderSize = 0
        Me.saveTxtList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.saveTxtList.Image = Global.PELNELIA.My.Resources.Resources.drive_disk
        Me.saveTxtList.Location = New System.Drawing.Point(232, 20)
        Me.saveTxtList.Name = "saveTxtList"
        Me.saveTxtList.Size = New System.Drawing.Size(15, 15)
        Me.saveTxtList.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.saveTxtList, "Save Texts List." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar Listado de Textos.")
        Me.saveTxtList.UseVisualStyleBackColor = True
        '
        'Label1062
        '
        Me.Label1062.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1062.AutoSize = True
        Me.Label1062.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1062.Location = New System.Drawing.Point(249, 22)
        Me.Label1062.Name = "Label1062"
        Me.Label1062.Size = New System.Drawing.Size(48, 13)
        Me.Label1062.TabIndex = 14
        Me.Label1062.Text = "Save List"
        '
        'PlayerGroup1
        '
        Me.PlayerGroup1.BackColor = System.Drawing.Color.Transparent
        Me.PlayerGroup1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PlayerGroup1.Controls.Add(Me.TrackBar1)
        Me.PlayerGroup1.Controls.Add(Me.openplaylist1)
        Me.PlayerGroup1.Controls.Add(Me.saveplaylist1)
        Me.PlayerGroup1.Controls.Add(Me.removeselec)
        Me.PlayerGroup1.Controls.Add(Me.GroupUp)
        Me.PlayerGroup1.Controls.Add(Me.ProgressBar1)
        Me.PlayerGroup1.Controls.Add(Me.mfLabel1)
        Me.PlayerGroup1.Controls.Add(Me.faLabel1)
        Me.PlayerGroup1.Controls.Add(Me.volumeminzer1)
        Me.PlayerGroup1.Controls.Add(Me.volumeminzer1raiser)
        Me.PlayerGroup1.Controls.Add(Me.GotoWebPage1)
        Me.PlayerGroup1.Controls.Add(Me.HideWebPgBrw1)
        Me.PlayerGroup1.Controls.Add(Me.SearchPicfiles1)
        Me.PlayerGroup1.Controls.Add(Me.ViewWebBrw1)
        Me.PlayerGroup1.Controls.Add(Me.SearchFiles)
        Me.PlayerGroup1.Controls.Add(Me.playerView1)
        Me.PlayerGroup1.Controls.Add(Me.playerhide1)
        Me.PlayerGroup1.Controls.Add(Me.webpage1Zoom1)
        Me.PlayerGroup1.Controls.Add(Me.songsearch)
        Me.PlayerGroup1.Controls.Add(Me.Groupdown)
        Me.PlayerGroup1.Controls.Add(Me.plyerPCbox)
        Me.PlayerGroup1.Controls.Add(Me.InfoBox1)
        Me.PlayerGroup1.Controls.Add(Me.PlayStime)
        Me.PlayerGroup1.Controls.Add(Me.fintimetxt)
        Me.PlayerGroup1.Controls.Add(Me.TCount)
        Me.PlayerGroup1.Controls.Add(Me.songinMin1)
        Me.PlayerGroup1.Controls.Add(Me.songMinleft1)
        Me.PlayerGroup1.Controls.Add(Me.playergrpcontrls)
        Me.PlayerGroup1.Controls.Add(Me.PicQuick1)
        Me.PlayerGroup1.ForeColor = System.Drawing.Color.Black
        Me.PlayerGroup1.Location = New System.Drawing.Point(0, 308)
        Me.PlayerGroup1.Name = "PlayerGroup1"
        Me.PlayerGroup1.Size = New System.Drawing.Size(217, 195)
        Me.PlayerGroup1.TabIndex = 3
        Me.PlayerGroup1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PlayerGroup1, "Drag Player to desired destination." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Arrastre el Reproductor a la " & _
        "localidad deseada.")
        '
        'TrackBar1
        '
        Me.TrackBar1.BackColor = System.Drawing.Color.Black
        Me.TrackBar1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TrackBar1.Location = New System.Drawing.Point(86, 96)
        Me.TrackBar1.Maximum = 100
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TrackBar1.Size = New System.Drawing.Size(45, 37)
        Me.TrackBar1.TabIndex = 0
        Me.TrackBar1.Tag = ""
        '
        'openplaylist1
        '
        Me.openplaylist1.BackColor = System.Drawing.Color.Black
        Me.openplaylist1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.openplaylist1.Image = Global.PELNELIA.My.Resources.Resources.folder_open
        Me.openplaylist1.Location = New System.Drawing.Point(10, 80)
        Me.openplaylist1.Name = "openplaylist1"
        Me.openplaylist1.Size = New System.Drawing.Size(16, 16)
        Me.openplaylist1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.openplaylist1.TabIndex = 1
        Me.openplaylist1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.openplaylist1, "Load List Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar listados de selecciones.")
        '
        'saveplaylist1
        '
        Me.saveplaylist1.BackColor = System.Drawing.Color.Black
        Me.saveplaylist1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.saveplaylist1.Image = Global.PELNELIA.My.Resources.Resources.drive_disk
        Me.saveplaylist1.Location = New System.Drawing.Point(30, 80)
        Me.saveplaylist1.Name = "saveplaylist1"
        Me.saveplaylist1.Size = New System.Drawing.Size(16, 16)
        Me.saveplaylist1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.saveplaylist1.TabIndex = 2
        Me.saveplaylist1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.saveplaylist1, "Save Playlist." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardar el listado selecciones.")
        '
        'removeselec
        '
        Me.removeselec.BackColor = System.Drawing.Color.Black
        Me.removeselec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.removeselec.Image = Global.PELNELIA.My.Resources.Resources.application_delete
        Me.removeselec.Location = New System.Drawing.Point(50, 80)
        Me.removeselec.Name = "removeselec"
        Me.removeselec.Size = New System.Drawing.Size(16, 16)
        Me.removeselec.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.removeselec.TabIndex = 3
        Me.removeselec.TabStop = False
        Me.ToolTip1.SetToolTip(Me.removeselec, "Remove a Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Remover una selección.")
        '
        'GroupUp
        '
        Me.GroupUp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GroupUp.Image = Global.PELNELIA.My.Resources.Resources.application_get
        Me.GroupUp.Location = New System.Drawing.Point(3, 177)
        Me.GroupUp.Name = "GroupUp"
        Me.GroupUp.Size = New System.Drawing.Size(12, 12)
        Me.GroupUp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.GroupUp.TabIndex = 4
        Me.GroupUp.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupUp, "Minimize the Video Screen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Minimizar la Pantalla de Video." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Cursor = System.Windows.Forms.Cursors.Cross
        Me.ProgressBar1.Location = New System.Drawing.Point(2, 169)
        Me.ProgressBar1.MarqueeAnimationSpeed = 1000
        Me.ProgressBar1.Maximum = 1000000
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(215, 2)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.ProgressBar1, "Selection Progress." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Progreso de la Selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'mfLabel1
        '
        Me.mfLabel1.AutoEllipsis = True
        Me.mfLabel1.AutoSize = True
        Me.mfLabel1.BackColor = System.Drawing.Color.Transparent
        Me.mfLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.mfLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.mfLabel1.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mfLabel1.ForeColor = System.Drawing.Color.GreenYellow
        Me.mfLabel1.Location = New System.Drawing.Point(157, 105)
        Me.mfLabel1.Name = "mfLabel1"
        Me.mfLabel1.Size = New System.Drawing.Size(19, 13)
        Me.mfLabel1.TabIndex = 6
        Me.mfLabel1.Text = "MF"
        Me.mfLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.mfLabel1, "Function Activaded." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Función Activada.")
        Me.mfLabel1.Visible = False
        '
        'faLabel1
        '
        Me.faLabel1.AutoEllipsis = True
        Me.faLabel1.AutoSize = True
        Me.faLabel1.BackColor = System.Drawing.Color.Transparent
        Me.faLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.faLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.faLabel1.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.faLabel1.ForeColor = System.Drawing.Color.GreenYellow
        Me.faLabel1.Location = New System.Drawing.Point(45, 105)
        Me.faLabel1.Name = "faLabel1"
        Me.faLabel1.Size = New System.Drawing.Size(15, 13)
        Me.faLabel1.TabIndex = 7
        Me.faLabel1.Text = "FA"
        Me.faLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.faLabel1, "Function Activaded." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Función Activada.")
        Me.faLabel1.Visible = False
        '
        'volumeminzer1
        '
        Me.volumeminzer1.BackColor = System.Drawing.Color.Transparent
        Me.volumeminzer1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.volumeminzer1.Image = Global.PELNELIA.My.Resources.Resources.minus
        Me.volumeminzer1.Location = New System.Drawing.Point(100, 134)
        Me.volumeminzer1.Name = "volumeminzer1"
        Me.volumeminzer1.Size = New System.Drawing.Size(15, 15)
        Me.volumeminzer1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.volumeminzer1.TabIndex = 8
        Me.volumeminzer1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.volumeminzer1, "Lower Volume Automatically." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bajar volumen automáticamente.")
        '
        'volumeminzer1raiser
        '
        Me.volumeminzer1raiser.BackColor = System.Drawing.Color.Transparent
        Me.volumeminzer1raiser.Cursor = System.Windows.Forms.Cursors.Hand
        Me.volumeminzer1raiser.Image = Global.PELNELIA.My.Resources.Resources.add
        Me.volumeminzer1raiser.Location = New System.Drawing.Point(100, 80)
        Me.volumeminzer1raiser.Name = "volumeminzer1raiser"
        Me.volumeminzer1raiser.Size = New System.Drawing.Size(15, 15)
        Me.volumeminzer1raiser.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.volumeminzer1raiser.TabIndex = 9
        Me.volumeminzer1raiser.TabStop = False
        Me.volumeminzer1raiser.Tag = "Raise Volume"
        Me.ToolTip1.SetToolTip(Me.volumeminzer1raiser, "Raise Volume Automatically." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Aumentar volumen automáticamente.")
        '
        'GotoWebPage1
        '
        Me.GotoWebPage1.BackColor = System.Drawing.Color.Transparent
        Me.GotoWebPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GotoWebPage1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GotoWebPage1.FlatAppearance.BorderSize = 0
        Me.GotoWebPage1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GotoWebPage1.Image = Global.PELNELIA.My.Resources.Resources.application_home
        Me.GotoWebPage1.Location = New System.Drawing.Point(178, 48)
        Me.GotoWebPage1.Name = "GotoWebPage1"
        Me.GotoWebPage1.Size = New System.Drawing.Size(15, 15)
        Me.GotoWebPage1.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.GotoWebPage1, "Load Web Navigator." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar Navegador del Internet." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.GotoWebPage1.UseVisualStyleBackColor = False
        '
        'HideWebPgBrw1
        '
        Me.HideWebPgBrw1.BackColor = System.Drawing.Color.Transparent
        Me.HideWebPgBrw1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HideWebPgBrw1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HideWebPgBrw1.FlatAppearance.BorderSize = 0
        Me.HideWebPgBrw1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HideWebPgBrw1.Image = Global.PELNELIA.My.Resources.Resources.page_white_delete
        Me.HideWebPgBrw1.Location = New System.Drawing.Point(138, 48)
        Me.HideWebPgBrw1.Name = "HideWebPgBrw1"
        Me.HideWebPgBrw1.Size = New System.Drawing.Size(15, 15)
        Me.HideWebPgBrw1.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.HideWebPgBrw1, "Hide Web Navigator." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar el Navegador del Internet.")
        Me.HideWebPgBrw1.UseVisualStyleBackColor = False
        '
        'SearchPicfiles1
        '
        Me.SearchPicfiles1.BackColor = System.Drawing.Color.Transparent
        Me.SearchPicfiles1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SearchPicfiles1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SearchPicfiles1.FlatAppearance.BorderSize = 0
        Me.SearchPicfiles1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SearchPicfiles1.Image = Global.PELNELIA.My.Resources.Resources.magnifier
        Me.SearchPicfiles1.Location = New System.Drawing.Point(23, 48)
        Me.SearchPicfiles1.Name = "SearchPicfiles1"
        Me.SearchPicfiles1.Size = New System.Drawing.Size(15, 15)
        Me.SearchPicfiles1.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.SearchPicfiles1, "Search for Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Buscar de Fotos.")
        Me.SearchPicfiles1.UseVisualStyleBackColor = False
        '
        'ViewWebBrw1
        '
        Me.ViewWebBrw1.BackColor = System.Drawing.Color.Transparent
        Me.ViewWebBrw1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ViewWebBrw1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ViewWebBrw1.Enabled = False
        Me.ViewWebBrw1.FlatAppearance.BorderSize = 0
        Me.ViewWebBrw1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ViewWebBrw1.Image = Global.PELNELIA.My.Resources.Resources.page_white_world
        Me.ViewWebBrw1.Location = New System.Drawing.Point(121, 48)
        Me.ViewWebBrw1.Name = "ViewWebBrw1"
        Me.ViewWebBrw1.Size = New System.Drawing.Size(15, 15)
        Me.ViewWebBrw1.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.ViewWebBrw1, "View Web Navigator." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ver Navegador del Internet." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ViewWebBrw1.UseVisualStyleBackColor = False
        '
        'SearchFiles
        '
        Me.SearchFiles.BackColor = System.Drawing.Color.Transparent
        Me.SearchFiles.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SearchFiles.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SearchFiles.FlatAppearance.BorderSize = 0
        Me.SearchFiles.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SearchFiles.Image = Global.PELNELIA.My.Resources.Resources.find
        Me.SearchFiles.Location = New System.Drawing.Point(7, 48)
        Me.SearchFiles.Name = "SearchFiles"
        Me.SearchFiles.Size = New System.Drawing.Size(15, 15)
        Me.SearchFiles.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.SearchFiles, "Search Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Menú de Búsqueda.")
        Me.SearchFiles.UseVisualStyleBackColor = False
        '
        'playerView1
        '
        Me.playerView1.BackColor = System.Drawing.Color.Transparent
        Me.playerView1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerView1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerView1.FlatAppearance.BorderSize = 0
        Me.playerView1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerView1.Image = Global.PELNELIA.My.Resources.Resources.lightbulb
        Me.playerView1.Location = New System.Drawing.Point(79, 48)
        Me.playerView1.Name = "playerView1"
        Me.playerView1.Size = New System.Drawing.Size(15, 15)
        Me.playerView1.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.playerView1, "View Players Visualizer." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ver el Visualizador.")
        Me.playerView1.UseVisualStyleBackColor = False
        '
        'playerhide1
        '
        Me.playerhide1.BackColor = System.Drawing.Color.Transparent
        Me.playerhide1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerhide1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playerhide1.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.playerhide1.FlatAppearance.BorderSize = 0
        Me.playerhide1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerhide1.Image = Global.PELNELIA.My.Resources.Resources.lightbulb_off
        Me.playerhide1.Location = New System.Drawing.Point(64, 48)
        Me.playerhide1.Name = "playerhide1"
        Me.playerhide1.Size = New System.Drawing.Size(15, 15)
        Me.playerhide1.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.playerhide1, "Hide Players Visualizer." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar el Visualizador.")
        Me.playerhide1.UseVisualStyleBackColor = False
        '
        'webpage1Zoom1
        '
        Me.webpage1Zoom1.BackColor = System.Drawing.Color.Transparent
        Me.webpage1Zoom1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.webpage1Zoom1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.webpage1Zoom1.FlatAppearance.BorderSize = 0
        Me.webpage1Zoom1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.webpage1Zoom1.Image = Global.PELNELIA.My.Resources.Resources.magnifier_zoom_in
        Me.webpage1Zoom1.Location = New System.Drawing.Point(195, 49)
        Me.webpage1Zoom1.Name = "webpage1Zoom1"
        Me.webpage1Zoom1.Size = New System.Drawing.Size(15, 15)
        Me.webpage1Zoom1.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.webpage1Zoom1, "Zoom Web Navigator." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Engrandar Navegador del Internet." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.webpage1Zoom1.UseVisualStyleBackColor = False
        '
        'songsearch
        '
        Me.songsearch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.songsearch.Image = Global.PELNELIA.My.Resources.Resources.application_put
        Me.songsearch.Location = New System.Drawing.Point(44, 48)
        Me.songsearch.Name = "songsearch"
        Me.songsearch.Size = New System.Drawing.Size(16, 16)
        Me.songsearch.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.songsearch.TabIndex = 18
        Me.songsearch.TabStop = False
        Me.ToolTip1.SetToolTip(Me.songsearch, "View Options Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar el Menú de Opciones.")
        '
        'Groupdown
        '
        Me.Groupdown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Groupdown.Image = Global.PELNELIA.My.Resources.Resources.application_put
        Me.Groupdown.Location = New System.Drawing.Point(157, 49)
        Me.Groupdown.Name = "Groupdown"
        Me.Groupdown.Size = New System.Drawing.Size(16, 16)
        Me.Groupdown.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Groupdown.TabIndex = 19
        Me.Groupdown.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Groupdown, "Access Volume." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Accesar Volumen.")
        '
        'plyerPCbox
        '
        Me.plyerPCbox.BackColor = System.Drawing.Color.Transparent
        Me.plyerPCbox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.plyerPCbox.Image = Global.PELNELIA.My.Resources.Resources.user
        Me.plyerPCbox.Location = New System.Drawing.Point(99, 44)
        Me.plyerPCbox.Name = "plyerPCbox"
        Me.plyerPCbox.Size = New System.Drawing.Size(18, 18)
        Me.plyerPCbox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.plyerPCbox.TabIndex = 20
        Me.plyerPCbox.TabStop = False
        Me.ToolTip1.SetToolTip(Me.plyerPCbox, "Hide Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar el Reproductor.")
        '
        'InfoBox1
        '
        Me.InfoBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.InfoBox1.BackgroundImage = Global.PELNELIA.My.Resources.Resources.Ph7
        Me.InfoBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.InfoBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.InfoBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.InfoBox1.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoBox1.ForeColor = System.Drawing.Color.Olive
        Me.InfoBox1.Location = New System.Drawing.Point(28, 173)
        Me.InfoBox1.Name = "InfoBox1"
        Me.InfoBox1.Size = New System.Drawing.Size(163, 19)
        Me.InfoBox1.TabIndex = 21
        Me.InfoBox1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.InfoBox1.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.ToolTip1.SetToolTip(Me.InfoBox1, "Selections Current Information." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Información corrien" & _
        "te de la selección.")
        Me.InfoBox1.UseVisualStyleBackColor = False
        '
        'PlayStime
        '
        Me.PlayStime.AutoEllipsis = True
        Me.PlayStime.AutoSize = True
        Me.PlayStime.BackColor = System.Drawing.Color.Transparent
        Me.PlayStime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlayStime.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.PlayStime.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PlayStime.ForeColor = System.Drawing.Color.White
        Me.PlayStime.Location = New System.Drawing.Point(98, 176)
        Me.PlayStime.Name = "PlayStime"
        Me.PlayStime.Size = New System.Drawing.Size(2, 13)
        Me.PlayStime.TabIndex = 22
        Me.PlayStime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.PlayStime, "Selections time length in seconds." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tiempo de " & _
                "la selección en segundos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'fintimetxt
        '
        Me.fintimetxt.AutoEllipsis = True
        Me.fintimetxt.AutoSize = True
        Me.fintimetxt.BackColor = System.Drawing.Color.Transparent
        Me.fintimetxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fintimetxt.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.fintimetxt.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fintimetxt.ForeColor = System.Drawing.Color.White
        Me.fintimetxt.Location = New System.Drawing.Point(128, 176)
        Me.fintimetxt.Name = "fintimetxt"
        Me.fintimetxt.Size = New System.Drawing.Size(2, 13)
        Me.fintimetxt.TabIndex = 23
        Me.fintimetxt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.fintimetxt, "Selection remaining time in seconds to fade out." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tiem" & _
                "po Programado en Segundos de la terminación" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de la selección.")
        '
        'TCount
        '
        Me.TCount.AutoEllipsis = True
        Me.TCount.AutoSize = True
        Me.TCount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TCount.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.TCount.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TCount.ForeColor = System.Drawing.Color.White
        Me.TCount.Location = New System.Drawing.Point(158, 176)
        Me.TCount.Name = "TCount"
        Me.TCount.Size = New System.Drawing.Size(2, 13)
        Me.TCount.TabIndex = 24
        Me.TCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.TCount, "Selections Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de selecciones.")
        '
        'songinMin1
        '
        Me.songinMin1.AutoEllipsis = True
        Me.songinMin1.AutoSize = True
        Me.songinMin1.BackColor = System.Drawing.Color.Transparent
        Me.songinMin1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.songinMin1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.songinMin1.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.songinMin1.ForeColor = System.Drawing.Color.White
        Me.songinMin1.Location = New System.Drawing.Point(36, 176)
        Me.songinMin1.MaximumSize = New System.Drawing.Size(25, 13)
        Me.songinMin1.Name = "songinMin1"
        Me.songinMin1.Size = New System.Drawing.Size(2, 13)
        Me.songinMin1.TabIndex = 25
        Me.songinMin1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.songinMin1, "Selections Time Length." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tiempo de la selecc" & _
                "ión.")
        '
        'songMinleft1
        '
        Me.songMinleft1.AutoEllipsis = True
        Me.songMinleft1.AutoSize = True
        Me.songMinleft1.BackColor = System.Drawing.Color.Transparent
        Me.songMinleft1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.songMinleft1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.songMinleft1.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.songMinleft1.ForeColor = System.Drawing.Color.White
        Me.songMinleft1.Location = New System.Drawing.Point(67, 176)
        Me.songMinleft1.Name = "songMinleft1"
        Me.songMinleft1.Size = New System.Drawing.Size(2, 13)
        Me.songMinleft1.TabIndex = 26
        Me.songMinleft1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.songMinleft1, "Selections Time Left." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tiempo restant" & _
                "e de la selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'playergrpcontrls
        '
        Me.playergrpcontrls.Controls.Add(Me.RemoveAllSelec)
        Me.playergrpcontrls.Controls.Add(Me.fowardselec1)
        Me.playergrpcontrls.Controls.Add(Me.backselec1)
        Me.playergrpcontrls.Controls.Add(Me.stopselec)
        Me.playergrpcontrls.Controls.Add(Me.playselec)
        Me.playergrpcontrls.Controls.Add(Me.Unpause)
        Me.playergrpcontrls.Controls.Add(Me.Pause)
        Me.playergrpcontrls.Controls.Add(Me.Seleclist)
        Me.playergrpcontrls.Controls.Add(Me.srchnum)
        Me.playergrpcontrls.Controls.Add(Me.search)
        Me.playergrpcontrls.Controls.Add(Me.Go)
        Me.playergrpcontrls.Controls.Add(Me.MuteCB1)
        Me.playergrpcontrls.Controls.Add(Me.CheckBoxPly1AutVol)
        Me.playergrpcontrls.Controls.Add(Me.songsearcherup)
        Me.playergrpcontrls.Controls.Add(Me.SrchAutoPlay)
        Me.playergrpcontrls.Controls.Add(Me.RepeatCB1)
        Me.playergrpcontrls.ForeColor = System.Drawing.Color.White
        Me.playergrpcontrls.Location = New System.Drawing.Point(0, 0)
        Me.playergrpcontrls.Name = "playergrpcontrls"
        Me.playergrpcontrls.Size = New System.Drawing.Size(217, 38)
        Me.playergrpcontrls.TabIndex = 27
        Me.playergrpcontrls.TabStop = False
        '
        'RemoveAllSelec
        '
        Me.RemoveAllSelec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RemoveAllSelec.Image = Global.PELNELIA.My.Resources.Resources.hp_mediaplayera
        Me.RemoveAllSelec.Location = New System.Drawing.Point(177, 13)
        Me.RemoveAllSelec.Name = "RemoveAllSelec"
        Me.RemoveAllSelec.Size = New System.Drawing.Size(17, 18)
        Me.RemoveAllSelec.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.RemoveAllSelec.TabIndex = 0
        Me.RemoveAllSelec.TabStop = False
        Me.ToolTip1.SetToolTip(Me.RemoveAllSelec, "Expand the Video Screen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Expandir la Pantalla de Video." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Drag Player to desired Destination." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Arrastre el Reproductor a la localidad" & _
                " deseada.")
        '
        'fowardselec1
        '
        Me.fowardselec1.BackColor = System.Drawing.Color.Transparent
        Me.fowardselec1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.fowardselec1.Image = Global.PELNELIA.My.Resources.Resources.control_fastforward
        Me.fowardselec1.Location = New System.Drawing.Point(158, 14)
        Me.fowardselec1.Name = "fowardselec1"
        Me.fowardselec1.Size = New System.Drawing.Size(16, 16)
        Me.fowardselec1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.fowardselec1.TabIndex = 1
        Me.fowardselec1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.fowardselec1, "Forward to Next Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Avanzar una selección.")
        '
        'backselec1
        '
        Me.backselec1.BackColor = System.Drawing.Color.Transparent
        Me.backselec1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.backselec1.Image = Global.PELNELIA.My.Resources.Resources.control_rewind
        Me.backselec1.Location = New System.Drawing.Point(104, 14)
        Me.backselec1.Name = "backselec1"
        Me.backselec1.Size = New System.Drawing.Size(16, 16)
        Me.backselec1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.backselec1.TabIndex = 2
        Me.backselec1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.backselec1, "Previous Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección previa.")
        '
        'stopselec
        '
        Me.stopselec.BackColor = System.Drawing.Color.Black
        Me.stopselec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.stopselec.Image = Global.PELNELIA.My.Resources.Resources.control_stop
        Me.stopselec.Location = New System.Drawing.Point(86, 14)
        Me.stopselec.Name = "stopselec"
        Me.stopselec.Size = New System.Drawing.Size(16, 16)
        Me.stopselec.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.stopselec.TabIndex = 3
        Me.stopselec.TabStop = False
        Me.ToolTip1.SetToolTip(Me.stopselec, "Stop Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Detener el Reproductor.")
        '
        'playselec
        '
        Me.playselec.BackColor = System.Drawing.Color.Black
        Me.playselec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.playselec.Image = Global.PELNELIA.My.Resources.Resources.control_play
        Me.playselec.Location = New System.Drawing.Point(140, 14)
        Me.playselec.Name = "playselec"
        Me.playselec.Size = New System.Drawing.Size(16, 16)
        Me.playselec.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.playselec.TabIndex = 4
        Me.playselec.TabStop = False
        Me.ToolTip1.SetToolTip(Me.playselec, "Play." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Poner en Marcha el Reproductor.")
        '
        'Unpause
        '
        Me.Unpause.BackColor = System.Drawing.Color.Black
        Me.Unpause.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Unpause.Enabled = False
        Me.Unpause.Image = Global.PELNELIA.My.Resources.Resources.control_pause
        Me.Unpause.Location = New System.Drawing.Point(196, 14)
        Me.Unpause.Name = "Unpause"
        Me.Unpause.Size = New System.Drawing.Size(16, 16)
        Me.Unpause.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Unpause.TabIndex = 5
        Me.Unpause.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Unpause, "Resume Playing." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Continuar Reproduciendo.")
        '
        'Pause
        '
        Me.Pause.BackColor = System.Drawing.Color.Black
        Me.Pause.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Pause.Image = Global.PELNELIA.My.Resources.Resources.sil003407
        Me.Pause.Location = New System.Drawing.Point(122, 14)
        Me.Pause.Name = "Pause"
        Me.Pause.Size = New System.Drawing.Size(16, 16)
        Me.Pause.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Pause.TabIndex = 6
        Me.Pause.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Pause, "Pause the Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pausar el Reproductor.")
        '
        'Seleclist
        '
        Me.Seleclist.BackColor = System.Drawing.Color.Black
        Me.Seleclist.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Seleclist.Image = Global.PELNELIA.My.Resources.Resources.OpenFileDialog_692a
        Me.Seleclist.Location = New System.Drawing.Point(68, 13)
        Me.Seleclist.Name = "Seleclist"
        Me.Seleclist.Size = New System.Drawing.Size(16, 18)
        Me.Seleclist.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Seleclist.TabIndex = 7
        Me.Seleclist.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Seleclist, "Load Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar selecciones.")
        '
        'srchnum
        '
        Me.srchnum.BackColor = System.Drawing.Color.Khaki
        Me.srchnum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.srchnum.Location = New System.Drawing.Point(124, 44)
        Me.srchnum.Name = "srchnum"
        Me.srchnum.Size = New System.Drawing.Size(36, 20)
        Me.srchnum.TabIndex = 8
        '
        'search
        '
        Me.search.BackColor = System.Drawing.Color.Peru
        Me.search.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.search.Location = New System.Drawing.Point(17, 44)
        Me.search.Name = "search"
        Me.search.Size = New System.Drawing.Size(100, 20)
        Me.search.TabIndex = 9
        '
        'Go
        '
        Me.Go.BackColor = System.Drawing.Color.Transparent
        Me.Go.BackgroundImage = Global.PELNELIA.My.Resources.Resources.hand_point
        Me.Go.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Go.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Go.FlatAppearance.BorderSize = 0
        Me.Go.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Go.Location = New System.Drawing.Point(5, 49)
        Me.Go.Name = "Go"
        Me.Go.Size = New System.Drawing.Size(10, 11)
        Me.Go.TabIndex = 10
        Me.Go.UseVisualStyleBackColor = False
        '
        'MuteCB1
        '
        Me.MuteCB1.AutoSize = True
        Me.MuteCB1.BackColor = System.Drawing.Color.Black
        Me.MuteCB1.FlatAppearance.BorderSize = 0
        Me.MuteCB1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.MuteCB1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MuteCB1.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MuteCB1.ForeColor = System.Drawing.Color.White
        Me.MuteCB1.Location = New System.Drawing.Point(17, 70)
        Me.MuteCB1.Name = "MuteCB1"
        Me.MuteCB1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MuteCB1.Size = New System.Drawing.Size(79, 15)
        Me.MuteCB1.TabIndex = 11
        Me.MuteCB1.Text = "Mute Selection"
        Me.ToolTip1.SetToolTip(Me.MuteCB1, "Silenciar Selección.")
        Me.MuteCB1.UseVisualStyleBackColor = False
        '
        'CheckBoxPly1AutVol
        '
        Me.CheckBoxPly1AutVol.AutoSize = True
        Me.CheckBoxPly1AutVol.BackColor = System.Drawing.Color.Black
        Me.CheckBoxPly1AutVol.FlatAppearance.BorderSize = 0
        Me.CheckBoxPly1AutVol.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.CheckBoxPly1AutVol.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBoxPly1AutVol.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxPly1AutVol.ForeColor = System.Drawing.Color.White
        Me.CheckBoxPly1AutVol.Location = New System.Drawing.Point(17, 90)
        Me.CheckBoxPly1AutVol.Name = "CheckBoxPly1AutVol"
        Me.CheckBoxPly1AutVol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBoxPly1AutVol.Size = New System.Drawing.Size(120, 15)
        Me.CheckBoxPly1AutVol.TabIndex = 12
        Me.CheckBoxPly1AutVol.Text = "Automatic Volume Control"
        Me.ToolTip1.SetToolTip(Me.CheckBoxPly1AutVol, "Control Automático de Volúmen.")
        Me.CheckBoxPly1AutVol.UseVisualStyleBackColor = False
        '
        'songsearcherup
        '
        Me.songsearcherup.Cursor = System.Windows.Forms.Cursors.Hand
        Me.songsearcherup.Image = Global.PELNELIA.My.Resources.Resources.application_get
        Me.songsearcherup.Location = New System.Drawing.Point(98, 153)
        Me.songsearcherup.Name = "songsearcherup"
        Me.songsearcherup.Size = New System.Drawing.Size(16, 16)
        Me.songsearcherup.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.songsearcherup.TabIndex = 13
        Me.songsearcherup.TabStop = False
        Me.ToolTip1.SetToolTip(Me.songsearcherup, "Go Back." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Volver atrás.")
        '
        'SrchAutoPlay
        '
        Me.SrchAutoPlay.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SrchAutoPlay.AutoSize = True
        Me.SrchAutoPlay.BackColor = System.Drawing.Color.Black
        Me.SrchAutoPlay.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SrchAutoPlay.FlatAppearance.BorderSize = 0
        Me.SrchAutoPlay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SrchAutoPlay.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SrchAutoPlay.ForeColor = System.Drawing.Color.White
        Me.SrchAutoPlay.Location = New System.Drawing.Point(166, 48)
        Me.SrchAutoPlay.Name = "SrchAutoPlay"
        Me.SrchAutoPlay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SrchAutoPlay.Size = New System.Drawing.Size(12, 11)
        Me.SrchAutoPlay.TabIndex = 14
        Me.SrchAutoPlay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.SrchAutoPlay, "Auto Play." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Poner en marcha automáticamente.")
        Me.SrchAutoPlay.UseVisualStyleBackColor = False
        '
        'RepeatCB1
        '
        Me.RepeatCB1.AutoSize = True
        Me.RepeatCB1.BackColor = System.Drawing.Color.Black
        Me.RepeatCB1.Cursor = System.Windows.Forms.Cursors.Default
        Me.RepeatCB1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.RepeatCB1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepeatCB1.Location = New System.Drawing.Point(31, 14)
        Me.RepeatCB1.Name = "RepeatCB1"
        Me.RepeatCB1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RepeatCB1.Size = New System.Drawing.Size(30, 17)
        Me.RepeatCB1.TabIndex = 15
        Me.RepeatCB1.Text = "R"
        Me.ToolTip1.SetToolTip(Me.RepeatCB1, "Repeat Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Repetir la Selección.")
        Me.RepeatCB1.UseVisualStyleBackColor = False
        '
        'PicQuick1
        '
        Me.PicQuick1.BackgroundImage = Global.PELNELIA.My.Resources.Resources.photo
        Me.PicQuick1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicQuick1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicQuick1.Location = New System.Drawing.Point(2, 177)
        Me.PicQuick1.Name = "PicQuick1"
        Me.PicQuick1.Size = New System.Drawing.Size(12, 12)
        Me.PicQuick1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicQuick1.TabIndex = 28
        Me.PicQuick1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicQuick1, "Click to select a background picture for" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "this Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para se" & _
                "leccionar una fotografía" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "para el trasfondo del Reproductor.")
        Me.PicQuick1.Visible = False
    End Sub

End Class
