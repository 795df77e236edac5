Partial Class Screener
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar mediante el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Screener))
        Me.PicturePreview8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicturePreview8.Location = New System.Drawing.Point(776, 11)
        Me.PicturePreview8.Name = "PicturePreview8"
        Me.PicturePreview8.Size = New System.Drawing.Size(50, 48)
        Me.PicturePreview8.TabIndex = 1590
        Me.PicturePreview8.TabStop = False
        Me.PictureListBox8.AllowDrop = True
        Me.PictureListBox8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureListBox8.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureListBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureListBox8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureListBox8.FormattingEnabled = True
        Me.PictureListBox8.Location = New System.Drawing.Point(176, 15)
        Me.PictureListBox8.Name = "PictureListBox8"
        Me.PictureListBox8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PictureListBox8.Size = New System.Drawing.Size(330, 41)
        Me.PictureListBox8.TabIndex = 22
        Me.PicChngeSel8.AutoSize = True
        Me.PicChngeSel8.Enabled = False
        Me.PicChngeSel8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicChngeSel8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicChngeSel8.Location = New System.Drawing.Point(8, 14)
        Me.PicChngeSel8.Name = "PicChngeSel8"
        Me.PicChngeSel8.Size = New System.Drawing.Size(52, 17)
        Me.PicChngeSel8.TabIndex = 30
        Me.PicChngeSel8.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.PicChngeSel8.UseVisualStyleBackColor = True
        Me.PicListTime8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListTime8.Location = New System.Drawing.Point(8, 34)
        Me.PicListTime8.MaxLength = 4
        Me.PicListTime8.Name = "PicListTime8"
        Me.PicListTime8.Size = New System.Drawing.Size(32, 21)
        Me.PicListTime8.TabIndex = 96
        Me.PicListTime8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PicListFont8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListFont8.FlatAppearance.BorderSize = 0
        Me.PicListFont8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListFont8.Image = Global.PELNELIA.My.Resources.Resources.font
        Me.PicListFont8.Location = New System.Drawing.Point(103, 26)
        Me.PicListFont8.Name = "PicListFont8"
        Me.PicListFont8.Size = New System.Drawing.Size(15, 15)
        Me.PicListFont8.TabIndex = 84
        Me.PicListFont8.UseVisualStyleBackColor = True
        Me.PiclistboxLbQty8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty8.AutoSize = True
        Me.PiclistboxLbQty8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty8.Location = New System.Drawing.Point(516, 29)
        Me.PiclistboxLbQty8.Name = "PiclistboxLbQty8"
        Me.PiclistboxLbQty8.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQty8.TabIndex = 109
        Me.PiclistboxLbQty8.Text = "0"
        Me.savePiclist8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.savePiclist8.FlatAppearance.BorderSize = 0
        Me.savePiclist8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savePiclist8.Image = Global.PELNELIA.My.Resources.Resources.page_save
        Me.savePiclist8.Location = New System.Drawing.Point(614, 39)
        Me.savePiclist8.Name = "savePiclist8"
        Me.savePiclist8.Size = New System.Drawing.Size(15, 15)
        Me.savePiclist8.TabIndex = 66
        Me.savePiclist8.UseVisualStyleBackColor = True
        Me.PicSeladd8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSeladd8.FlatAppearance.BorderSize = 0
        Me.PicSeladd8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSeladd8.Image = Global.PELNELIA.My.Resources.Resources.add
        Me.PicSeladd8.Location = New System.Drawing.Point(611, 12)
        Me.PicSeladd8.Name = "PicSeladd8"
        Me.PicSeladd8.Size = New System.Drawing.Size(18, 18)
        Me.PicSeladd8.TabIndex = 54
        Me.PicSeladd8.UseVisualStyleBackColor = True
        Me.TabControl10.Controls.Add(Me.TabPage41)
        Me.TabControl10.Location = New System.Drawing.Point(3, 563)
        Me.TabControl10.Name = "TabControl10"
        Me.TabControl10.SelectedIndex = 0
        Me.TabControl10.Size = New System.Drawing.Size(832, 59)
        Me.TabControl10.TabIndex = 1648
        Me.TabPage41.BackColor = System.Drawing.Color.Black
        Me.TabPage41.Controls.Add(Me.CollagWithTimChk1)
        Me.TabPage41.Controls.Add(Me.ActvCollageChk1)
        Me.TabPage41.Controls.Add(Me.WebPiclose)
        Me.TabPage41.Controls.Add(Me.Label890)
        Me.TabPage41.Controls.Add(Me.RandomPicMvmnts1)
        Me.TabPage41.Controls.Add(Me.EraseAllPicBxs)
        Me.TabPage41.Controls.Add(Me.PicListRepeat1)
        Me.TabPage41.Controls.Add(Me.ActivarSelectores1)
        Me.TabPage41.Location = New System.Drawing.Point(4, 22)
        Me.TabPage41.Name = "TabPage41"
        Me.TabPage41.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage41.Size = New System.Drawing.Size(824, 33)
        Me.TabPage41.TabIndex = 0
        Me.TabPage41.Text = "Main Pictures Options I - Opciones en Fotos Principales I"
        Me.CollagWithTimChk1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CollagWithTimChk1.AutoSize = True
        Me.CollagWithTimChk1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CollagWithTimChk1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollagWithTimChk1.ForeColor = System.Drawing.Color.PeachPuff
        Me.CollagWithTimChk1.Location = New System.Drawing.Point(242, 7)
        Me.CollagWithTimChk1.Name = "CollagWithTimChk1"
        Me.CollagWithTimChk1.Size = New System.Drawing.Size(151, 17)
        Me.CollagWithTimChk1.TabIndex = 1653
        Me.CollagWithTimChk1.Text = "Automatic Frame Resizing II"
        Me.CollagWithTimChk1.UseVisualStyleBackColor = True
        Me.ActvCollageChk1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ActvCollageChk1.AutoSize = True
        Me.ActvCollageChk1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActvCollageChk1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActvCollageChk1.ForeColor = System.Drawing.Color.PeachPuff
        Me.ActvCollageChk1.Location = New System.Drawing.Point(138, 7)
        Me.ActvCollageChk1.Name = "ActvCollageChk1"
        Me.ActvCollageChk1.Size = New System.Drawing.Size(86, 17)
        Me.ActvCollageChk1.TabIndex = 1652
        Me.ActvCollageChk1.Text = "Activate Set II"
        Me.ActvCollageChk1.UseVisualStyleBackColor = True
        Me.WebPiclose.BackColor = System.Drawing.Color.Transparent
        Me.WebPiclose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WebPiclose.Image = Global.PELNELIA.My.Resources.Resources.power_off
        Me.WebPiclose.Location = New System.Drawing.Point(793, 8)
        Me.WebPiclose.Name = "WebPiclose"
        Me.WebPiclose.Size = New System.Drawing.Size(16, 16)
        Me.WebPiclose.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.WebPiclose.TabIndex = 1646
        Me.WebPiclose.TabStop = False
        Me.Label890.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label890.AutoSize = True
        Me.Label890.BackColor = System.Drawing.Color.Transparent
        Me.Label890.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label890.ForeColor = System.Drawing.Color.White
        Me.Label890.Location = New System.Drawing.Point(661, 9)
        Me.Label890.Name = "Label890"
        Me.Label890.Size = New System.Drawing.Size(109, 13)
        Me.Label890.TabIndex = 1642
        Me.Label890.Text = "Remove all Selections"
        Me.RandomPicMvmnts1.AutoSize = True
        Me.RandomPicMvmnts1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RandomPicMvmnts1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RandomPicMvmnts1.Location = New System.Drawing.Point(404, 7)
        Me.RandomPicMvmnts1.Name = "RandomPicMvmnts1"
        Me.RandomPicMvmnts1.Size = New System.Drawing.Size(93, 17)
        Me.RandomPicMvmnts1.TabIndex = 1595
        Me.RandomPicMvmnts1.Text = "Random Select"
        Me.RandomPicMvmnts1.UseVisualStyleBackColor = True
        Me.EraseAllPicBxs.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.EraseAllPicBxs.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EraseAllPicBxs.FlatAppearance.BorderSize = 0
        Me.EraseAllPicBxs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EraseAllPicBxs.Image = Global.PELNELIA.My.Resources.Resources.hand_point
        Me.EraseAllPicBxs.Location = New System.Drawing.Point(641, 7)
        Me.EraseAllPicBxs.Name = "EraseAllPicBxs"
        Me.EraseAllPicBxs.Size = New System.Drawing.Size(15, 15)
        Me.EraseAllPicBxs.TabIndex = 1641
        Me.EraseAllPicBxs.UseVisualStyleBackColor = True
        Me.PicListRepeat1.AutoSize = True
        Me.PicListRepeat1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListRepeat1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicListRepeat1.Location = New System.Drawing.Point(512, 7)
        Me.PicListRepeat1.Name = "PicListRepeat1"
        Me.PicListRepeat1.Size = New System.Drawing.Size(112, 17)
        Me.PicListRepeat1.TabIndex = 1594
        Me.PicListRepeat1.Text = "Repeat all Pictures"
        Me.PicListRepeat1.UseVisualStyleBackColor = True
        Me.ActivarSelectores1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ActivarSelectores1.AutoSize = True
        Me.ActivarSelectores1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActivarSelectores1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActivarSelectores1.ForeColor = System.Drawing.Color.PeachPuff
        Me.ActivarSelectores1.Location = New System.Drawing.Point(6, 7)
        Me.ActivarSelectores1.Name = "ActivarSelectores1"
        Me.ActivarSelectores1.Size = New System.Drawing.Size(115, 17)
        Me.ActivarSelectores1.TabIndex = 1593
        Me.ActivarSelectores1.Text = "Activate Selectors II" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ActivarSelectores1.UseVisualStyleBackColor = True
        Me.GroupBox16.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox16.Controls.Add(Me.MainFoward)
        Me.GroupBox16.Controls.Add(Me.MainBackward)
        Me.GroupBox16.Controls.Add(Me.MainTrackBar)
        Me.GroupBox16.Controls.Add(Me.MainAddSelect)
        Me.GroupBox16.Controls.Add(Me.MainRemoveSelect)
        Me.GroupBox16.Controls.Add(Me.MainStop)
        Me.GroupBox16.Controls.Add(Me.MainPlay)
        Me.GroupBox16.Controls.Add(Me.MainListRepeat)
        Me.GroupBox16.Controls.Add(Me.MainListPause)
        Me.GroupBox16.Controls.Add(Me.MainListBox1)
        Me.GroupBox16.Controls.Add(Me.MainListBoxQty)
        Me.GroupBox16.Controls.Add(Me.ProgressBar15)
        Me.GroupBox16.Cursor = System.Windows.Forms.Cursors.Cross
        Me.GroupBox16.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox16.ForeColor = System.Drawing.Color.White
        Me.GroupBox16.Location = New System.Drawing.Point(6, -2)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(873, 73)
        Me.GroupBox16.TabIndex = 1659
        Me.GroupBox16.TabStop = False
        Me.MainFoward.BackColor = System.Drawing.Color.Silver
        Me.MainFoward.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainFoward.Image = Global.PELNELIA.My.Resources.Resources.sil003406
        Me.MainFoward.Location = New System.Drawing.Point(775, 27)
        Me.MainFoward.Name = "MainFoward"
        Me.MainFoward.Size = New System.Drawing.Size(26, 26)
        Me.MainFoward.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MainFoward.TabIndex = 1700
        Me.MainFoward.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MainFoward, "Foward a Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Adelantar a la próxima selección.")
        Me.MainBackward.BackColor = System.Drawing.Color.Silver
        Me.MainBackward.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainBackward.Image = Global.PELNELIA.My.Resources.Resources.sil003405
        Me.MainBackward.Location = New System.Drawing.Point(745, 27)
        Me.MainBackward.Name = "MainBackward"
        Me.MainBackward.Size = New System.Drawing.Size(26, 26)
        Me.MainBackward.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MainBackward.TabIndex = 1699
        Me.MainBackward.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MainBackward, "Go Back a Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Retroceder una Selección.")
        Me.MainTrackBar.BackColor = System.Drawing.Color.Silver
        Me.MainTrackBar.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.MainTrackBar.Location = New System.Drawing.Point(656, 24)
        Me.MainTrackBar.Maximum = 100
        Me.MainTrackBar.Name = "MainTrackBar"
        Me.MainTrackBar.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.MainTrackBar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MainTrackBar.Size = New System.Drawing.Size(45, 37)
        Me.MainTrackBar.TabIndex = 1689
        Me.MainTrackBar.Tag = ""
        Me.MainTrackBar.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.ToolTip1.SetToolTip(Me.MainTrackBar, "Volume Control." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Control del Volumen.")
        Me.MainAddSelect.BackColor = System.Drawing.Color.Black
        Me.MainAddSelect.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainAddSelect.Image = Global.PELNELIA.My.Resources.Resources.application_add
        Me.MainAddSelect.Location = New System.Drawing.Point(704, 27)
        Me.MainAddSelect.Name = "MainAddSelect"
        Me.MainAddSelect.Size = New System.Drawing.Size(17, 17)
        Me.MainAddSelect.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MainAddSelect.TabIndex = 1695
        Me.MainAddSelect.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MainAddSelect, "Add Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir Selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.MainRemoveSelect.BackColor = System.Drawing.Color.Black
        Me.MainRemoveSelect.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainRemoveSelect.Image = Global.PELNELIA.My.Resources.Resources.application_delete
        Me.MainRemoveSelect.Location = New System.Drawing.Point(724, 36)
        Me.MainRemoveSelect.Name = "MainRemoveSelect"
        Me.MainRemoveSelect.Size = New System.Drawing.Size(17, 17)
        Me.MainRemoveSelect.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MainRemoveSelect.TabIndex = 1694
        Me.MainRemoveSelect.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MainRemoveSelect, "Remove Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Remover Selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.MainStop.BackColor = System.Drawing.Color.Silver
        Me.MainStop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainStop.Image = Global.PELNELIA.My.Resources.Resources.sil003408
        Me.MainStop.Location = New System.Drawing.Point(805, 27)
        Me.MainStop.Name = "MainStop"
        Me.MainStop.Size = New System.Drawing.Size(26, 26)
        Me.MainStop.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MainStop.TabIndex = 1693
        Me.MainStop.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MainStop, "Stop Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Detener Reproductor." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.MainPlay.BackColor = System.Drawing.Color.Silver
        Me.MainPlay.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPlay.Image = Global.PELNELIA.My.Resources.Resources.Sil003402
        Me.MainPlay.Location = New System.Drawing.Point(834, 27)
        Me.MainPlay.Name = "MainPlay"
        Me.MainPlay.Size = New System.Drawing.Size(26, 26)
        Me.MainPlay.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MainPlay.TabIndex = 1692
        Me.MainPlay.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MainPlay, "Start Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Poner en Marcha.")
        Me.MainListRepeat.AutoSize = True
        Me.MainListRepeat.BackColor = System.Drawing.Color.Silver
        Me.MainListRepeat.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MainListRepeat.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.MainListRepeat.FlatAppearance.BorderColor = System.Drawing.Color.Maroon
        Me.MainListRepeat.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.MainListRepeat.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.MainListRepeat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MainListRepeat.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainListRepeat.ForeColor = System.Drawing.Color.Black
        Me.MainListRepeat.Location = New System.Drawing.Point(609, 34)
        Me.MainListRepeat.Name = "MainListRepeat"
        Me.MainListRepeat.Size = New System.Drawing.Size(44, 14)
        Me.MainListRepeat.TabIndex = 1697
        Me.MainListRepeat.Text = "Repeat" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip1.SetToolTip(Me.MainListRepeat, "Repetir Selección.")
        Me.MainListRepeat.UseVisualStyleBackColor = False
        Me.MainListPause.AutoSize = True
        Me.MainListPause.BackColor = System.Drawing.Color.Silver
        Me.MainListPause.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MainListPause.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.MainListPause.FlatAppearance.BorderColor = System.Drawing.Color.Maroon
        Me.MainListPause.FlatAppearance.CheckedBackColor = System.Drawing.Color.Black
        Me.MainListPause.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.MainListPause.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MainListPause.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainListPause.ForeColor = System.Drawing.Color.Black
        Me.MainListPause.Location = New System.Drawing.Point(566, 34)
        Me.MainListPause.Name = "MainListPause"
        Me.MainListPause.Size = New System.Drawing.Size(40, 14)
        Me.MainListPause.TabIndex = 1698
        Me.MainListPause.Text = "Pause"
        Me.ToolTip1.SetToolTip(Me.MainListPause, "Pausar la Selección.")
        Me.MainListPause.UseVisualStyleBackColor = False
        Me.MainListBox1.AccessibleDescription = ""
        Me.MainListBox1.AllowDrop = True
        Me.MainListBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MainListBox1.BackColor = System.Drawing.Color.LightSlateGray
        Me.MainListBox1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.MainListBox1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainListBox1.ForeColor = System.Drawing.Color.White
        Me.MainListBox1.FormattingEnabled = True
        Me.MainListBox1.Location = New System.Drawing.Point(8, 19)
        Me.MainListBox1.Name = "MainListBox1"
        Me.MainListBox1.Size = New System.Drawing.Size(515, 43)
        Me.MainListBox1.TabIndex = 1691
        Me.ToolTip1.SetToolTip(Me.MainListBox1, "Add Main Monitor Player Selections Here." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir Selecciones  Para el" & _
            " Reproductor del" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Monitor Principal Aquí." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.MainListBoxQty.AutoSize = True
        Me.MainListBoxQty.BackColor = System.Drawing.Color.Silver
        Me.MainListBoxQty.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainListBoxQty.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MainListBoxQty.Font = New System.Drawing.Font("Calibri", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainListBoxQty.ForeColor = System.Drawing.Color.Black
        Me.MainListBoxQty.Location = New System.Drawing.Point(523, 36)
        Me.MainListBoxQty.Name = "MainListBoxQty"
        Me.MainListBoxQty.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MainListBoxQty.Size = New System.Drawing.Size(0, 10)
        Me.MainListBoxQty.TabIndex = 1696
        Me.MainListBoxQty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ProgressBar15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ProgressBar15.Location = New System.Drawing.Point(6, 17)
        Me.ProgressBar15.MarqueeAnimationSpeed = 1000
        Me.ProgressBar15.Maximum = 1000000
        Me.ProgressBar15.Name = "ProgressBar15"
        Me.ProgressBar15.Size = New System.Drawing.Size(862, 47)
        Me.ProgressBar15.Step = 1
        Me.ProgressBar15.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar15.TabIndex = 1690
        Me.RmveAllSelGroupBx.BackColor = System.Drawing.Color.Transparent
        Me.RmveAllSelGroupBx.Controls.Add(Me.Label113)
        Me.RmveAllSelGroupBx.Controls.Add(Me.MainListFontSize)
        Me.RmveAllSelGroupBx.Controls.Add(Me.Label112)
        Me.RmveAllSelGroupBx.Controls.Add(Me.PlayerExit)
        Me.RmveAllSelGroupBx.Controls.Add(Me.Label114)
        Me.RmveAllSelGroupBx.Controls.Add(Me.EliminatePlayAll)
        Me.RmveAllSelGroupBx.Controls.Add(Me.RandmMPSelChk)
        Me.RmveAllSelGroupBx.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.RmveAllSelGroupBx.ForeColor = System.Drawing.Color.Black
        Me.RmveAllSelGroupBx.Location = New System.Drawing.Point(6, 70)
        Me.RmveAllSelGroupBx.Name = "RmveAllSelGroupBx"
        Me.RmveAllSelGroupBx.Size = New System.Drawing.Size(873, 35)
        Me.RmveAllSelGroupBx.TabIndex = 1701
        Me.RmveAllSelGroupBx.TabStop = False
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(270, 14)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(142, 13)
        Me.Label113.TabIndex = 1705
        Me.Label113.Text = "Change Players List font size"
        Me.MainListFontSize.BackColor = System.Drawing.Color.Transparent
        Me.MainListFontSize.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainListFontSize.Image = Global.PELNELIA.My.Resources.Resources.font
        Me.MainListFontSize.Location = New System.Drawing.Point(251, 12)
        Me.MainListFontSize.Name = "MainListFontSize"
        Me.MainListFontSize.Size = New System.Drawing.Size(16, 16)
        Me.MainListFontSize.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MainListFontSize.TabIndex = 1704
        Me.MainListFontSize.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MainListFontSize, "Cambiar la letra y el tamaño del listado de selecciones.")
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(803, 14)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(65, 13)
        Me.Label112.TabIndex = 1584
        Me.Label112.Text = "Hide Control"
        Me.PlayerExit.BackColor = System.Drawing.Color.Transparent
        Me.PlayerExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PlayerExit.Image = Global.PELNELIA.My.Resources.Resources.power_off
        Me.PlayerExit.Location = New System.Drawing.Point(785, 12)
        Me.PlayerExit.Name = "PlayerExit"
        Me.PlayerExit.Size = New System.Drawing.Size(16, 16)
        Me.PlayerExit.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PlayerExit.TabIndex = 1583
        Me.PlayerExit.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PlayerExit, "Ocultar este Control.")
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(529, 14)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(112, 13)
        Me.Label114.TabIndex = 1
        Me.Label114.Text = "Remove all Selections"
        Me.EliminatePlayAll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EliminatePlayAll.FlatAppearance.BorderSize = 0
        Me.EliminatePlayAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EliminatePlayAll.Image = Global.PELNELIA.My.Resources.Resources.delete
        Me.EliminatePlayAll.Location = New System.Drawing.Point(509, 10)
        Me.EliminatePlayAll.Name = "EliminatePlayAll"
        Me.EliminatePlayAll.Size = New System.Drawing.Size(20, 20)
        Me.EliminatePlayAll.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.EliminatePlayAll, "Remover todas las Selecciones del Listado.")
        Me.EliminatePlayAll.UseVisualStyleBackColor = True
        Me.RandmMPSelChk.AutoSize = True
        Me.RandmMPSelChk.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.RandmMPSelChk.FlatAppearance.BorderSize = 0
        Me.RandmMPSelChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RandmMPSelChk.Location = New System.Drawing.Point(8, 12)
        Me.RandmMPSelChk.Name = "RandmMPSelChk"
        Me.RandmMPSelChk.Size = New System.Drawing.Size(138, 17)
        Me.RandmMPSelChk.TabIndex = 2
        Me.RandmMPSelChk.Text = "Play Random Selections"
        Me.ToolTip1.SetToolTip(Me.RandmMPSelChk, "Activar Selecciones al Azar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.RandmMPSelChk.UseVisualStyleBackColor = True
        Me.Timer154.Interval = 1000
        Me.Timer368.Interval = 1
        Me.Timer155.Interval = 1000
        Me.OpenFileDialog1.Title = "Pelnelia"
        Me.Widget1.ErrorImage = Global.PELNELIA.My.Resources.Resources.bgroundBlack
        Me.Widget1.Image = Global.PELNELIA.My.Resources.Resources.music_beam
        Me.Widget1.Location = New System.Drawing.Point(2, 2)
        Me.Widget1.Name = "Widget1"
        Me.Widget1.Size = New System.Drawing.Size(22, 22)
        Me.Widget1.TabIndex = 1698
        Me.Widget1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Widget1, resources.GetString("Widget1.ToolTip"))
        Me.Widget1.Visible = False
        Me.Widget8.ErrorImage = Global.PELNELIA.My.Resources.Resources.bgroundBlack
        Me.Widget8.Image = Global.PELNELIA.My.Resources.Resources.music_beam
        Me.Widget8.Location = New System.Drawing.Point(182, 2)
        Me.Widget8.Name = "Widget8"
        Me.Widget8.Size = New System.Drawing.Size(22, 22)
        Me.Widget8.TabIndex = 1699
        Me.Widget8.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Widget8, resources.GetString("Widget8.ToolTip"))
        Me.Widget8.Visible = False
        Me.Widget7.ErrorImage = Global.PELNELIA.My.Resources.Resources.bgroundBlack
        Me.Widget7.Image = Global.PELNELIA.My.Resources.Resources.music_beam
        Me.Widget7.Location = New System.Drawing.Point(156, 2)
        Me.Widget7.Name = "Widget7"
        Me.Widget7.Size = New System.Drawing.Size(22, 22)
        Me.Widget7.TabIndex = 1700
        Me.Widget7.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Widget7, resources.GetString("Widget7.ToolTip"))
        Me.Widget7.Visible = False
        Me.Widget6.ErrorImage = Global.PELNELIA.My.Resources.Resources.bgroundBlack
        Me.Widget6.Image = Global.PELNELIA.My.Resources.Resources.music_beam
        Me.Widget6.Location = New System.Drawing.Point(130, 2)
        Me.Widget6.Name = "Widget6"
        Me.Widget6.Size = New System.Drawing.Size(22, 22)
        Me.Widget6.TabIndex = 1701
        Me.Widget6.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Widget6, resources.GetString("Widget6.ToolTip"))
        Me.Widget6.Visible = False
        Me.Widget5.ErrorImage = Global.PELNELIA.My.Resources.Resources.bgroundBlack
        Me.Widget5.Image = Global.PELNELIA.My.Resources.Resources.music_beam
        Me.Widget5.Location = New System.Drawing.Point(104, 2)
        Me.Widget5.Name = "Widget5"
        Me.Widget5.Size = New System.Drawing.Size(22, 22)
        Me.Widget5.TabIndex = 1702
        Me.Widget5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Widget5, resources.GetString("Widget5.ToolTip"))
        Me.Widget5.Visible = False
        Me.Widget4.ErrorImage = Global.PELNELIA.My.Resources.Resources.bgroundBlack
        Me.Widget4.Image = Global.PELNELIA.My.Resources.Resources.music_beam
        Me.Widget4.Location = New System.Drawing.Point(78, 2)
        Me.Widget4.Name = "Widget4"
        Me.Widget4.Size = New System.Drawing.Size(22, 22)
        Me.Widget4.TabIndex = 1703
        Me.Widget4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Widget4, resources.GetString("Widget4.ToolTip"))
        Me.Widget4.Visible = False
        Me.Widget3.ErrorImage = Global.PELNELIA.My.Resources.Resources.bgroundBlack
        Me.Widget3.Image = Global.PELNELIA.My.Resources.Resources.music_beam
        Me.Widget3.Location = New System.Drawing.Point(52, 2)
        Me.Widget3.Name = "Widget3"
        Me.Widget3.Size = New System.Drawing.Size(22, 22)
        Me.Widget3.TabIndex = 1704
        Me.Widget3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Widget3, resources.GetString("Widget3.ToolTip"))
        Me.Widget3.Visible = False
        Me.Widget2.ErrorImage = Global.PELNELIA.My.Resources.Resources.bgroundBlack
        Me.Widget2.Image = Global.PELNELIA.My.Resources.Resources.music_beam
        Me.Widget2.Location = New System.Drawing.Point(27, 2)
        Me.Widget2.Name = "Widget2"
        Me.Widget2.Size = New System.Drawing.Size(22, 22)
        Me.Widget2.TabIndex = 1705
        Me.Widget2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Widget2, resources.GetString("Widget2.ToolTip"))
        Me.Widget2.Visible = False
        Me.PlayerPanel.BackColor = System.Drawing.Color.Black
        Me.PlayerPanel.BackgroundImage = Global.PELNELIA.My.Resources.Resources.Ph7
        Me.PlayerPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PlayerPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PlayerPanel.Controls.Add(Me.GroupBox16)
        Me.PlayerPanel.Controls.Add(Me.RmveAllSelGroupBx)
        Me.PlayerPanel.Location = New System.Drawing.Point(5, 8)
        Me.PlayerPanel.Name = "PlayerPanel"
        Me.PlayerPanel.Size = New System.Drawing.Size(889, 114)
        Me.PlayerPanel.TabIndex = 1697
        Me.PlayerPanel.Visible = False
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = False
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = Global.PELNELIA.My.Resources.Resources.bgroundBlack
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(303, 41)
        Me.Controls.Add(Me.Widget2)
        Me.Controls.Add(Me.Widget3)
        Me.Controls.Add(Me.Widget4)
        Me.Controls.Add(Me.Widget5)
        Me.Controls.Add(Me.Widget6)
        Me.Controls.Add(Me.Widget7)
        Me.Controls.Add(Me.Widget8)
        Me.Controls.Add(Me.Widget1)
        Me.Controls.Add(Me.ScrnMovPicGadget)
        Me.Controls.Add(Me.PlayerPanel)
        Me.Controls.Add(Me.ConfigPanel)
        Me.Controls.Add(Me.helpText1)
        Me.Controls.Add(Me.Pic8)
        Me.Controls.Add(Me.Pic7)
        Me.Controls.Add(Me.Pic6)
        Me.Controls.Add(Me.Pic5)
        Me.Controls.Add(Me.Pic4)
        Me.Controls.Add(Me.Pic3)
        Me.Controls.Add(Me.Pic2)
        Me.Controls.Add(Me.Pic1)
        Me.Controls.Add(Me.scrnMovText)
        Me.Controls.Add(Me.AxShockwaveFlash1)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.ScreenPic)
        Me.Controls.Add(Me.MainCmMediaPlayer)
        Me.Cursor = System.Windows.Forms.Cursors.Cross
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "Screener"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "M A I N  EXTERNAL  S C R E E N"
        Me.ToolTip1.SetToolTip(Me, "Main External  Screen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pantalla Externa Principal.")
        Me.TransparencyKey = System.Drawing.Color.Indigo
        CType(Me.ScreenPic, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScrnMovPicGadget, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxShockwaveFlash1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainCmMediaPlayer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ConfigPanel.ResumeLayout(False)
        Me.TabControl8b.ResumeLayout(False)
        Me.TabPage27.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.PicturePreview9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.PicturePreview10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.PicturePreview11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PicturePreview12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PicturePreview13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PicturePreview14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PicturePreview15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.playergrpcontrls.ResumeLayout(False)
        Me.playergrpcontrls.PerformLayout()
        CType(Me.PicturePreview16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl11.ResumeLayout(False)
        Me.TabPage43.ResumeLayout(False)
        Me.TabPage43.PerformLayout()
        CType(Me.ExtpClose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage26.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.PicturePreview1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        CType(Me.PicturePreview2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.PicturePreview3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.PicturePreview4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.PicturePreview5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.PicturePreview6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.PicturePreview7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.PicturePreview8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl10.ResumeLayout(False)
        Me.TabPage41.ResumeLayout(False)
        Me.TabPage41.PerformLayout()
        CType(Me.WebPiclose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        CType(Me.MainFoward, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainBackward, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainAddSelect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainRemoveSelect, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPlay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RmveAllSelGroupBx.ResumeLayout(False)
        Me.RmveAllSelGroupBx.PerformLayout()
        CType(Me.MainListFontSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayerExit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Widget1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Widget8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Widget7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Widget6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Widget5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Widget4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Widget3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Widget2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PlayerPanel.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
