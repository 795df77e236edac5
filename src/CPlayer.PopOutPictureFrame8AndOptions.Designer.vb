Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()

        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(598, 22)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(65, 13)
        Me.Label40.TabIndex = 67
        Me.Label40.Text = "Save Picture"
        '
        'PicSelSubtr16
        '
        Me.PicSelSubtr16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSubtr16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSubtr16.FlatAppearance.BorderSize = 0
        Me.PicSelSubtr16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSubtr16.Image = My.Resources.Resources.minus
        Me.PicSelSubtr16.Location = New System.Drawing.Point(512, 18)
        Me.PicSelSubtr16.Name = "PicSelSubtr16"
        Me.PicSelSubtr16.Size = New System.Drawing.Size(18, 18)
        Me.PicSelSubtr16.TabIndex = 1597
        Me.ToolTip2.SetToolTip(Me.PicSelSubtr16, "Remover Selección.")
        Me.PicSelSubtr16.UseVisualStyleBackColor = True
        '
        'Label41
        '
        Me.Label41.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(754, 22)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(49, 13)
        Me.Label41.TabIndex = 1628
        Me.Label41.Text = "Load List"
        '
        'savePiclist16
        '
        Me.savePiclist16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.savePiclist16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.savePiclist16.FlatAppearance.BorderSize = 0
        Me.savePiclist16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savePiclist16.Image = My.Resources.Resources.page_save
        Me.savePiclist16.Location = New System.Drawing.Point(667, 20)
        Me.savePiclist16.Name = "savePiclist16"
        Me.savePiclist16.Size = New System.Drawing.Size(15, 15)
        Me.savePiclist16.TabIndex = 66
        Me.ToolTip2.SetToolTip(Me.savePiclist16, "Guardar el listado de selecciones.")
        Me.savePiclist16.UseVisualStyleBackColor = True
        '
        'PicSelSave16
        '
        Me.PicSelSave16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSave16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSave16.FlatAppearance.BorderSize = 0
        Me.PicSelSave16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSave16.Image = My.Resources.Resources.drive_disk
        Me.PicSelSave16.Location = New System.Drawing.Point(580, 20)
        Me.PicSelSave16.Name = "PicSelSave16"
        Me.PicSelSave16.Size = New System.Drawing.Size(15, 15)
        Me.PicSelSave16.TabIndex = 38
        Me.ToolTip2.SetToolTip(Me.PicSelSave16, "Guardar Selección.")
        Me.PicSelSave16.UseVisualStyleBackColor = True
        '
        'PicSeladd16
        '
        Me.PicSeladd16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSeladd16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSeladd16.FlatAppearance.BorderSize = 0
        Me.PicSeladd16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSeladd16.Image = My.Resources.Resources.add
        Me.PicSeladd16.Location = New System.Drawing.Point(462, 18)
        Me.PicSeladd16.Name = "PicSeladd16"
        Me.PicSeladd16.Size = New System.Drawing.Size(18, 18)
        Me.PicSeladd16.TabIndex = 54
        Me.ToolTip2.SetToolTip(Me.PicSeladd16, "Add Pictures." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Viewed on Pop Out Pi" & _
                "cture Frame 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se Visualizará en el Cuadro de Fotografía Saltante 8.")
        Me.PicSeladd16.UseVisualStyleBackColor = True
        '
        'PiclistboxLbQty16
        '
        Me.PiclistboxLbQty16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty16.AutoSize = True
        Me.PiclistboxLbQty16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty16.Location = New System.Drawing.Point(409, 21)
        Me.PiclistboxLbQty16.Name = "PiclistboxLbQty16"
        Me.PiclistboxLbQty16.Size = New System.Drawing.Size(13, 13)
        Me.PiclistboxLbQty16.TabIndex = 109
        Me.PiclistboxLbQty16.Text = "0"
        Me.ToolTip2.SetToolTip(Me.PiclistboxLbQty16, "Selections Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de selecciones.")
        '
        'PicListFont16
        '
        Me.PicListFont16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListFont16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicListFont16.FlatAppearance.BorderSize = 0
        Me.PicListFont16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListFont16.Image = My.Resources.Resources.font
        Me.PicListFont16.Location = New System.Drawing.Point(143, 20)
        Me.PicListFont16.Name = "PicListFont16"
        Me.PicListFont16.Size = New System.Drawing.Size(15, 15)
        Me.PicListFont16.TabIndex = 84
        Me.ToolTip2.SetToolTip(Me.PicListFont16, "Tamaño y estilo de la letra" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del listado de selecciones.")
        Me.PicListFont16.UseVisualStyleBackColor = True
        '
        'PicListTime16
        '
        Me.PicListTime16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListTime16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListTime16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicListTime16.Location = New System.Drawing.Point(58, 18)
        Me.PicListTime16.MaxLength = 4
        Me.PicListTime16.Name = "PicListTime16"
        Me.PicListTime16.Size = New System.Drawing.Size(MOUSEEVENTF_MIDDLEDOWN, 20)
        Me.PicListTime16.TabIndex = 96
        Me.PicListTime16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.PicListTime16, "Sequencia del tiempo.")
        '
        'PicChngeSel16
        '
        Me.PicChngeSel16.AutoSize = True
        Me.PicChngeSel16.Enabled = False
        Me.PicChngeSel16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicChngeSel16.Location = New System.Drawing.Point(6, 19)
        Me.PicChngeSel16.Name = "PicChngeSel16"
        Me.PicChngeSel16.Size = New System.Drawing.Size(52, 17)
        Me.PicChngeSel16.TabIndex = 30
        Me.PicChngeSel16.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip2.SetToolTip(Me.PicChngeSel16, "Seleccionar.")
        Me.PicChngeSel16.UseVisualStyleBackColor = True
        '
        'Label39
        '
        Me.Label39.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(158, 22)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(48, 13)
        Me.Label39.TabIndex = 86
        Me.Label39.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TabControl11
        '
        Me.TabControl11.Controls.Add(Me.TabPage43)
        Me.TabControl11.Controls.Add(Me.TabPage70)
        Me.TabControl11.Controls.Add(Me.TabPage44)
        Me.TabControl11.Controls.Add(Me.TabPage53)
        Me.TabControl11.Controls.Add(Me.TabPage54)
        Me.TabControl11.Controls.Add(Me.TabPage55)
        Me.TabControl11.Controls.Add(Me.TabPage67)
        Me.TabControl11.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TabControl11.Location = New System.Drawing.Point(4, 484)
        Me.TabControl11.Name = "TabControl11"
        Me.TabControl11.SelectedIndex = 0
        Me.TabControl11.Size = New System.Drawing.Size(844, 77)
        Me.TabControl11.TabIndex = 1649
        '
        'TabPage43
        '
        Me.TabPage43.BackColor = System.Drawing.Color.Black
        Me.TabPage43.Controls.Add(Me.ExtpClose)
        Me.TabPage43.Controls.Add(Me.ExternalPicSyncChk)
        Me.TabPage43.Controls.Add(Me.RandomPicMvmnts2)
        Me.TabPage43.Controls.Add(Me.Label891)
        Me.TabPage43.Controls.Add(Me.ExtendPicsToPopOuts)
        Me.TabPage43.Controls.Add(Me.EraseAllPicBxs2)
        Me.TabPage43.Controls.Add(Me.UseSvedPics2)
        Me.TabPage43.Controls.Add(Me.PicListRepeat2)
        Me.TabPage43.Controls.Add(Me.Label698)
        Me.TabPage43.Controls.Add(Me.ResetPicCol2)
        Me.TabPage43.Controls.Add(Me.Label804)
        Me.TabPage43.Controls.Add(Me.ActivarSelectores2)
        Me.TabPage43.Location = New System.Drawing.Point(4, 22)
        Me.TabPage43.Name = "TabPage43"
        Me.TabPage43.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage43.Size = New System.Drawing.Size(836, 51)
        Me.TabPage43.TabIndex = 0
        Me.TabPage43.Text = "External Pictures Frames Options I - Opciones en Los Cuadros Externos de las Fot" & _
    "ografías Principales I"
        '
        'ExtpClose
        '
        Me.ExtpClose.BackColor = System.Drawing.Color.Transparent
        Me.ExtpClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ExtpClose.Image = My.Resources.Resources.power_off
        Me.ExtpClose.Location = New System.Drawing.Point(813, 17)
        Me.ExtpClose.Name = "ExtpClose"
        Me.ExtpClose.Size = New System.Drawing.Size(16, 16)
        Me.ExtpClose.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ExtpClose.TabIndex = 1649
        Me.ExtpClose.TabStop = False
        '
        'ExternalPicSyncChk
        '
        Me.ExternalPicSyncChk.AutoSize = True
        Me.ExternalPicSyncChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExternalPicSyncChk.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExternalPicSyncChk.ForeColor = System.Drawing.Color.White
        Me.ExternalPicSyncChk.Location = New System.Drawing.Point(567, 31)
        Me.ExternalPicSyncChk.Name = "ExternalPicSyncChk"
        Me.ExternalPicSyncChk.Size = New System.Drawing.Size(153, 17)
        Me.ExternalPicSyncChk.TabIndex = 1647
        Me.ExternalPicSyncChk.Text = "Extend to Monitors Pictures"
        Me.ToolTip2.SetToolTip(Me.ExternalPicSyncChk, "Extender las fotografías a Los Cuadros de " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografías del Monitor Externo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ExternalPicSyncChk.UseVisualStyleBackColor = True
        Me.ExternalPicSyncChk.Visible = False
        '
        'RandomPicMvmnts2
        '
        Me.RandomPicMvmnts2.AutoSize = True
        Me.RandomPicMvmnts2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.RandomPicMvmnts2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RandomPicMvmnts2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RandomPicMvmnts2.ForeColor = System.Drawing.Color.White
        Me.RandomPicMvmnts2.Location = New System.Drawing.Point(173, 18)
        Me.RandomPicMvmnts2.Name = "RandomPicMvmnts2"
        Me.RandomPicMvmnts2.Size = New System.Drawing.Size(107, 17)
        Me.RandomPicMvmnts2.TabIndex = 1609
        Me.RandomPicMvmnts2.Text = "Random Selection"
        Me.ToolTip2.SetToolTip(Me.RandomPicMvmnts2, "Selecciones Al Azar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.RandomPicMvmnts2.UseVisualStyleBackColor = True
        '
        'Label891
        '
        Me.Label891.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label891.AutoSize = True
        Me.Label891.BackColor = System.Drawing.Color.Transparent
        Me.Label891.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label891.ForeColor = System.Drawing.Color.White
        Me.Label891.Location = New System.Drawing.Point(545, 19)
        Me.Label891.Name = "Label891"
        Me.Label891.Size = New System.Drawing.Size(133, 13)
        Me.Label891.TabIndex = 1646
        Me.Label891.Text = "Remove all Lists Selections" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'ExtendPicsToPopOuts
        '
        Me.ExtendPicsToPopOuts.AutoSize = True
        Me.ExtendPicsToPopOuts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExtendPicsToPopOuts.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtendPicsToPopOuts.ForeColor = System.Drawing.Color.White
        Me.ExtendPicsToPopOuts.Location = New System.Drawing.Point(403, 29)
        Me.ExtendPicsToPopOuts.Name = "ExtendPicsToPopOuts"
        Me.ExtendPicsToPopOuts.Size = New System.Drawing.Size(148, 17)
        Me.ExtendPicsToPopOuts.TabIndex = 1650
        Me.ExtendPicsToPopOuts.Text = "Extend To Collage Pop Outs"
        Me.ToolTip2.SetToolTip(Me.ExtendPicsToPopOuts, "Extender las fotografías a los Cuadros Saltantes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ExtendPicsToPopOuts.UseVisualStyleBackColor = True
        Me.ExtendPicsToPopOuts.Visible = False
        '
        'EraseAllPicBxs2
        '
        Me.EraseAllPicBxs2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.EraseAllPicBxs2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EraseAllPicBxs2.FlatAppearance.BorderSize = 0
        Me.EraseAllPicBxs2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EraseAllPicBxs2.Image = My.Resources.Resources.bullet_add_1
        Me.EraseAllPicBxs2.Location = New System.Drawing.Point(527, 16)
        Me.EraseAllPicBxs2.Name = "EraseAllPicBxs2"
        Me.EraseAllPicBxs2.Size = New System.Drawing.Size(18, 18)
        Me.EraseAllPicBxs2.TabIndex = 1645
        Me.ToolTip2.SetToolTip(Me.EraseAllPicBxs2, "Select Control to Remove All Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar Control Para Remover" & _
                " todas" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "las Selecciones.")
        Me.EraseAllPicBxs2.UseVisualStyleBackColor = True
        '
        'UseSvedPics2
        '
        Me.UseSvedPics2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.UseSvedPics2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UseSvedPics2.FlatAppearance.BorderSize = 0
        Me.UseSvedPics2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UseSvedPics2.Image = My.Resources.Resources.bullet_add_1
        Me.UseSvedPics2.Location = New System.Drawing.Point(399, 16)
        Me.UseSvedPics2.Name = "UseSvedPics2"
        Me.UseSvedPics2.Size = New System.Drawing.Size(18, 18)
        Me.UseSvedPics2.TabIndex = 1644
        Me.ToolTip2.SetToolTip(Me.UseSvedPics2, "Usar Selecciones Guardadas.")
        Me.UseSvedPics2.UseVisualStyleBackColor = True
        '
        'PicListRepeat2
        '
        Me.PicListRepeat2.AutoSize = True
        Me.PicListRepeat2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PicListRepeat2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListRepeat2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicListRepeat2.ForeColor = System.Drawing.Color.White
        Me.PicListRepeat2.Location = New System.Drawing.Point(6, 28)
        Me.PicListRepeat2.Name = "PicListRepeat2"
        Me.PicListRepeat2.Size = New System.Drawing.Size(112, 17)
        Me.PicListRepeat2.TabIndex = 1608
        Me.PicListRepeat2.Text = "Repeat all Pictures"
        Me.ToolTip2.SetToolTip(Me.PicListRepeat2, "Repetir todas las Fotos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PicListRepeat2.UseVisualStyleBackColor = True
        '
        'Label698
        '
        Me.Label698.AutoSize = True
        Me.Label698.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label698.ForeColor = System.Drawing.Color.White
        Me.Label698.Location = New System.Drawing.Point(417, 19)
        Me.Label698.Name = "Label698"
        Me.Label698.Size = New System.Drawing.Size(96, 13)
        Me.Label698.TabIndex = 1643
        Me.Label698.Text = "Use Saved Pictures" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'ResetPicCol2
        '
        Me.ResetPicCol2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ResetPicCol2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ResetPicCol2.FlatAppearance.BorderSize = 0
        Me.ResetPicCol2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ResetPicCol2.Image = My.Resources.Resources.bullet_add_1
        Me.ResetPicCol2.Location = New System.Drawing.Point(693, 16)
        Me.ResetPicCol2.Name = "ResetPicCol2"
        Me.ResetPicCol2.Size = New System.Drawing.Size(18, 18)
        Me.ResetPicCol2.TabIndex = 1605
        Me.ToolTip2.SetToolTip(Me.ResetPicCol2, "Resetear las Selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Guardadas.")
        Me.ResetPicCol2.UseVisualStyleBackColor = True
        '
        'Label804
        '
        Me.Label804.AutoSize = True
        Me.Label804.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label804.ForeColor = System.Drawing.Color.White
        Me.Label804.Location = New System.Drawing.Point(711, 19)
        Me.Label804.Name = "Label804"
        Me.Label804.Size = New System.Drawing.Size(89, 13)
        Me.Label804.TabIndex = 1606
        Me.Label804.Text = "Reset all Pictures" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'ActivarSelectores2
        '
        Me.ActivarSelectores2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ActivarSelectores2.AutoSize = True
        Me.ActivarSelectores2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ActivarSelectores2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActivarSelectores2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActivarSelectores2.ForeColor = System.Drawing.Color.PeachPuff
        Me.ActivarSelectores2.Location = New System.Drawing.Point(6, 8)
        Me.ActivarSelectores2.Name = "ActivarSelectores2"
        Me.ActivarSelectores2.Size = New System.Drawing.Size(141, 17)
        Me.ActivarSelectores2.TabIndex = 1607
        Me.ActivarSelectores2.Text = "Activate Picture Pop Outs"
        Me.ToolTip2.SetToolTip(Me.ActivarSelectores2, "Activar Selectores.")
        Me.ActivarSelectores2.UseVisualStyleBackColor = True
        '
        'TabPage70
        '
        Me.TabPage70.BackColor = System.Drawing.Color.Black
        Me.TabPage70.Controls.Add(Me.PopMnUClosing)
        Me.TabPage70.Controls.Add(Me.PopOutsWidth)
        Me.TabPage70.Controls.Add(Me.PopOutAutoMoveRsize)
        Me.TabPage70.Controls.Add(Me.PopOutsHeight)
        Me.TabPage70.Controls.Add(Me.PopOutAutoMovmnt)
        Me.TabPage70.Location = New System.Drawing.Point(4, 22)
        Me.TabPage70.Name = "TabPage70"
        Me.TabPage70.Size = New System.Drawing.Size(836, 51)
        Me.TabPage70.TabIndex = 6
        Me.TabPage70.Text = "External Picture Pop Out Options"
        '
        'PopMnUClosing
        '
        Me.PopMnUClosing.BackColor = System.Drawing.Color.Transparent
        Me.PopMnUClosing.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PopMnUClosing.Image = My.Resources.Resources.power_off
        Me.PopMnUClosing.Location = New System.Drawing.Point(813, 17)
        Me.PopMnUClosing.Name = "PopMnUClosing"
        Me.PopMnUClosing.Size = New System.Drawing.Size(16, 16)
        Me.PopMnUClosing.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PopMnUClosing.TabIndex = 1657
        Me.PopMnUClosing.TabStop = False
        Me.ToolTip2.SetToolTip(Me.PopMnUClosing, "Exit Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Salir del Menú.")
        '
        'PopOutsWidth
        '
        Me.PopOutsWidth.AutoSize = True
        Me.PopOutsWidth.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PopOutsWidth.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PopOutsWidth.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopOutsWidth.ForeColor = System.Drawing.Color.White
        Me.PopOutsWidth.Location = New System.Drawing.Point(317, 17)
        Me.PopOutsWidth.Name = "PopOutsWidth"
        Me.PopOutsWidth.Size = New System.Drawing.Size(124, 17)
        Me.PopOutsWidth.TabIndex = 1656
        Me.PopOutsWidth.Text = "Move Pop Outs Width"
        Me.ToolTip2.SetToolTip(Me.PopOutsWidth, "Aplicar las fotografías a los Cuadros Saltantes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PopOutsWidth.UseVisualStyleBackColor = True
        '
        'PopOutAutoMoveRsize
        '
        Me.PopOutAutoMoveRsize.AutoSize = True
        Me.PopOutAutoMoveRsize.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PopOutAutoMoveRsize.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PopOutAutoMoveRsize.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopOutAutoMoveRsize.ForeColor = System.Drawing.Color.White
        Me.PopOutAutoMoveRsize.Location = New System.Drawing.Point(144, 17)
        Me.PopOutAutoMoveRsize.Name = "PopOutAutoMoveRsize"
        Me.PopOutAutoMoveRsize.Size = New System.Drawing.Size(155, 17)
        Me.PopOutAutoMoveRsize.TabIndex = 1653
        Me.PopOutAutoMoveRsize.Text = "Auto Move / Resize Pop Outs"
        Me.ToolTip2.SetToolTip(Me.PopOutAutoMoveRsize, "Aplicar las fotografías a los Cuadros Saltantes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PopOutAutoMoveRsize.UseVisualStyleBackColor = True
        '
        'PopOutsHeight
        '
        Me.PopOutsHeight.AutoSize = True
        Me.PopOutsHeight.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PopOutsHeight.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PopOutsHeight.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopOutsHeight.ForeColor = System.Drawing.Color.White
        Me.PopOutsHeight.Location = New System.Drawing.Point(454, 17)
        Me.PopOutsHeight.Name = "PopOutsHeight"
        Me.PopOutsHeight.Size = New System.Drawing.Size(126, 17)
        Me.PopOutsHeight.TabIndex = 1655
        Me.PopOutsHeight.Text = "Move Pop Outs Height"
        Me.ToolTip2.SetToolTip(Me.PopOutsHeight, "Aplicar las fotografías a los Cuadros Saltantes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PopOutsHeight.UseVisualStyleBackColor = True
        '
        'PopOutAutoMovmnt
        '
        Me.PopOutAutoMovmnt.AutoSize = True
        Me.PopOutAutoMovmnt.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PopOutAutoMovmnt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PopOutAutoMovmnt.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopOutAutoMovmnt.ForeColor = System.Drawing.Color.White
        Me.PopOutAutoMovmnt.Location = New System.Drawing.Point(6, 17)
        Me.PopOutAutoMovmnt.Name = "PopOutAutoMovmnt"
        Me.PopOutAutoMovmnt.Size = New System.Drawing.Size(117, 17)
        Me.PopOutAutoMovmnt.TabIndex = 1654
        Me.PopOutAutoMovmnt.Text = "Auto Move Pop Outs"
        Me.ToolTip2.SetToolTip(Me.PopOutAutoMovmnt, "Aplicar las fotografías a los Cuadros Saltantes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PopOutAutoMovmnt.UseVisualStyleBackColor = True
        '
        'TabPage44
        '
        Me.TabPage44.BackColor = System.Drawing.Color.Black
        Me.TabPage44.Controls.Add(Me.ExtpClose2)
        Me.TabPage44.Controls.Add(Me.CloseWebPageTextPnl2)
        Me.TabPage44.Controls.Add(Me.FotoScrollingChk2)
        Me.TabPage44.Controls.Add(Me.PicScrollTimingInput2)
        Me.TabPage44.Controls.Add(Me.Label857)
        Me.TabPage44.Controls.Add(Me.PicScrollTInputAcross2)
        Me.TabPage44.Controls.Add(Me.Label856)
        Me.TabPage44.Location = New System.Drawing.Point(4, 22)
        Me.TabPage44.Name = "TabPage44"
        Me.TabPage44.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage44.Size = New System.Drawing.Size(836, 51)
        Me.TabPage44.TabIndex = 1
        Me.TabPage44.Text = "External Pictures Frames Scrolling - Desplazamiento en Los Cuadros Externos de la" & _
    "s Fotografías "
        '
        'ExtpClose2
        '
        Me.ExtpClose2.BackColor = System.Drawing.Color.Transparent
        Me.ExtpClose2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ExtpClose2.Image = My.Resources.Resources.power_off
        Me.ExtpClose2.Location = New System.Drawing.Point(813, 17)
        Me.ExtpClose2.Name = "ExtpClose2"
        Me.ExtpClose2.Size = New System.Drawing.Size(16, 16)
        Me.ExtpClose2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ExtpClose2.TabIndex = 1631
        Me.ExtpClose2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.ExtpClose2, "Exit Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Salir del Menú.")
        '
        'CloseWebPageTextPnl2
        '
        Me.CloseWebPageTextPnl2.BackColor = System.Drawing.Color.Transparent
        Me.CloseWebPageTextPnl2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseWebPageTextPnl2.Image = My.Resources.Resources.power_off
        Me.CloseWebPageTextPnl2.Location = New System.Drawing.Point(816, 87)
        Me.CloseWebPageTextPnl2.Name = "CloseWebPageTextPnl2"
        Me.CloseWebPageTextPnl2.Size = New System.Drawing.Size(16, 16)
        Me.CloseWebPageTextPnl2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CloseWebPageTextPnl2.TabIndex = 1597
        Me.CloseWebPageTextPnl2.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CloseWebPageTextPnl2, "Exit Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Salir del Menú.")
        '
        'FotoScrollingChk2
        '
        Me.FotoScrollingChk2.AutoSize = True
        Me.FotoScrollingChk2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FotoScrollingChk2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FotoScrollingChk2.ForeColor = System.Drawing.Color.White
        Me.FotoScrollingChk2.Location = New System.Drawing.Point(5, 18)
        Me.FotoScrollingChk2.Name = "FotoScrollingChk2"
        Me.FotoScrollingChk2.Size = New System.Drawing.Size(136, 17)
        Me.FotoScrollingChk2.TabIndex = 1626
        Me.FotoScrollingChk2.Text = "Picture Frames Scrolling"
        Me.ToolTip2.SetToolTip(Me.FotoScrollingChk2, "Cuadros en Dezplazamiento." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.FotoScrollingChk2.UseVisualStyleBackColor = True
        '
        'PicScrollTimingInput2
        '
        Me.PicScrollTimingInput2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicScrollTimingInput2.Location = New System.Drawing.Point(155, 16)
        Me.PicScrollTimingInput2.MaxLength = 4
        Me.PicScrollTimingInput2.Name = "PicScrollTimingInput2"
        Me.PicScrollTimingInput2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PicScrollTimingInput2.Size = New System.Drawing.Size(MOUSEEVENTF_MIDDLEDOWN, 20)
        Me.PicScrollTimingInput2.TabIndex = 1627
        Me.PicScrollTimingInput2.Text = "10"
        Me.PicScrollTimingInput2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.PicScrollTimingInput2, "Sequencia del Desplazamiento.")
        '
        'Label857
        '
        Me.Label857.AutoSize = True
        Me.Label857.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label857.ForeColor = System.Drawing.Color.White
        Me.Label857.Location = New System.Drawing.Point(189, 19)
        Me.Label857.Name = "Label857"
        Me.Label857.Size = New System.Drawing.Size(66, 13)
        Me.Label857.TabIndex = 1628
        Me.Label857.Text = "Scroll Timing" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'PicScrollTInputAcross2
        '
        Me.PicScrollTInputAcross2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicScrollTInputAcross2.Location = New System.Drawing.Point(271, 16)
        Me.PicScrollTInputAcross2.MaxLength = 4
        Me.PicScrollTInputAcross2.Name = "PicScrollTInputAcross2"
        Me.PicScrollTInputAcross2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PicScrollTInputAcross2.Size = New System.Drawing.Size(MOUSEEVENTF_MIDDLEDOWN, 20)
        Me.PicScrollTInputAcross2.TabIndex = 1629
        Me.PicScrollTInputAcross2.Text = "10"
        Me.PicScrollTInputAcross2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.PicScrollTInputAcross2, "Sequencia del Ancho.")
        '
        'Label856
        '
        Me.Label856.AutoSize = True
        Me.Label856.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label856.ForeColor = System.Drawing.Color.White
        Me.Label856.Location = New System.Drawing.Point(306, 19)
        Me.Label856.Name = "Label856"
        Me.Label856.Size = New System.Drawing.Size(97, 13)
        Me.Label856.TabIndex = 1630
        Me.Label856.Text = "Scroll Timing Width" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TabPage53
        '
        Me.TabPage53.BackColor = System.Drawing.Color.Black
        Me.TabPage53.Controls.Add(Me.ExtpClose3)
        Me.TabPage53.Controls.Add(Me.Label860)
        Me.TabPage53.Controls.Add(Me.Label861)
        Me.TabPage53.Controls.Add(Me.PicShrinkSizeChk2)
        Me.TabPage53.Controls.Add(Me.PictureSizingInp2)
        Me.TabPage53.Controls.Add(Me.PictureGroSizingInp2)
        Me.TabPage53.Controls.Add(Me.PictureGroSizingChk2)
        Me.TabPage53.Location = New System.Drawing.Point(4, 22)
        Me.TabPage53.Name = "TabPage53"
        Me.TabPage53.Size = New System.Drawing.Size(836, 51)
        Me.TabPage53.TabIndex = 2
        Me.TabPage53.Text = "Picture Frames Enlarging / Shortening Option - Opción Para Agrandar / Disminuir e" & _
    "l Tamaño de Los Cuadros"
        '
        'ExtpClose3
        '
        Me.ExtpClose3.BackColor = System.Drawing.Color.Transparent
        Me.ExtpClose3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ExtpClose3.Image = My.Resources.Resources.power_off
        Me.ExtpClose3.Location = New System.Drawing.Point(813, 17)
        Me.ExtpClose3.Name = "ExtpClose3"
        Me.ExtpClose3.Size = New System.Drawing.Size(16, 16)
        Me.ExtpClose3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ExtpClose3.TabIndex = 1638
        Me.ExtpClose3.TabStop = False
        Me.ToolTip2.SetToolTip(Me.ExtpClose3, "Exit Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Salir del Menú.")
        '
        'Label860
        '
        Me.Label860.AutoSize = True
        Me.Label860.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label860.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label860.ForeColor = System.Drawing.Color.White
        Me.Label860.Location = New System.Drawing.Point(172, 19)
        Me.Label860.Name = "Label860"
        Me.Label860.Size = New System.Drawing.Size(100, 13)
        Me.Label860.TabIndex = 1637
        Me.Label860.Text = "Enlargement Timing"
        '
        'Label861
        '
        Me.Label861.AutoSize = True
        Me.Label861.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Label861.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label861.ForeColor = System.Drawing.Color.White
        Me.Label861.Location = New System.Drawing.Point(458, 19)
        Me.Label861.Name = "Label861"
        Me.Label861.Size = New System.Drawing.Size(69, 13)
        Me.Label861.TabIndex = 1634
        Me.Label861.Text = "Shrink Timing" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'PicShrinkSizeChk2
        '
        Me.PicShrinkSizeChk2.AutoSize = True
        Me.PicShrinkSizeChk2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PicShrinkSizeChk2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicShrinkSizeChk2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicShrinkSizeChk2.ForeColor = System.Drawing.Color.White
        Me.PicShrinkSizeChk2.Location = New System.Drawing.Point(294, 17)
        Me.PicShrinkSizeChk2.Name = "PicShrinkSizeChk2"
        Me.PicShrinkSizeChk2.Size = New System.Drawing.Size(120, 17)
        Me.PicShrinkSizeChk2.TabIndex = 1632
        Me.PicShrinkSizeChk2.Text = "Picture Frame Shrink"
        Me.ToolTip2.SetToolTip(Me.PicShrinkSizeChk2, "Achicar el Tamaño de los Cuadros Sequencialmente.")
        Me.PicShrinkSizeChk2.UseVisualStyleBackColor = True
        '
        'PictureSizingInp2
        '
        Me.PictureSizingInp2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureSizingInp2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PictureSizingInp2.Location = New System.Drawing.Point(423, 16)
        Me.PictureSizingInp2.MaxLength = 4
        Me.PictureSizingInp2.Name = "PictureSizingInp2"
        Me.PictureSizingInp2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureSizingInp2.Size = New System.Drawing.Size(MOUSEEVENTF_MIDDLEDOWN, 20)
        Me.PictureSizingInp2.TabIndex = 1633
        Me.PictureSizingInp2.Text = "1"
        Me.PictureSizingInp2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PictureGroSizingInp2
        '
        Me.PictureGroSizingInp2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureGroSizingInp2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PictureGroSizingInp2.Location = New System.Drawing.Point(137, 16)
        Me.PictureGroSizingInp2.MaxLength = 4
        Me.PictureGroSizingInp2.Name = "PictureGroSizingInp2"
        Me.PictureGroSizingInp2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureGroSizingInp2.Size = New System.Drawing.Size(MOUSEEVENTF_MIDDLEDOWN, 20)
        Me.PictureGroSizingInp2.TabIndex = 1636
        Me.PictureGroSizingInp2.Text = "1"
        Me.PictureGroSizingInp2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.PictureGroSizingInp2, "Sequencia de Ampliación.")
        '
        'PictureGroSizingChk2
        '
        Me.PictureGroSizingChk2.AutoSize = True
        Me.PictureGroSizingChk2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PictureGroSizingChk2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PictureGroSizingChk2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureGroSizingChk2.ForeColor = System.Drawing.Color.White
        Me.PictureGroSizingChk2.Location = New System.Drawing.Point(5, 17)
        Me.PictureGroSizingChk2.Name = "PictureGroSizingChk2"
        Me.PictureGroSizingChk2.Size = New System.Drawing.Size(126, 17)
        Me.PictureGroSizingChk2.TabIndex = 1635
        Me.PictureGroSizingChk2.Text = "Picture Frame Enlarge"
        Me.ToolTip2.SetToolTip(Me.PictureGroSizingChk2, "Engrandar El Tamaño de los Cuadros Sequencialmente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PictureGroSizingChk2.UseVisualStyleBackColor = True
        '
        'TabPage54
        '
        Me.TabPage54.BackColor = System.Drawing.Color.Black
        Me.TabPage54.Controls.Add(Me.ExtpClose4)
        Me.TabPage54.Controls.Add(Me.CollagWithTimChk)
        Me.TabPage54.Controls.Add(Me.ActvCollageChk)
        Me.TabPage54.Controls.Add(Me.PicShrGroSizeMixChk2)
        Me.TabPage54.Controls.Add(Me.Label224)
        Me.TabPage54.Controls.Add(Me.Label225)
        Me.TabPage54.Controls.Add(Me.PicShrGroSizeMixInp2)
        Me.TabPage54.Controls.Add(Me.PicShrSizeMixInp2)
        Me.TabPage54.Location = New System.Drawing.Point(4, 22)
        Me.TabPage54.Name = "TabPage54"
        Me.TabPage54.Size = New System.Drawing.Size(836, 51)
        Me.TabPage54.TabIndex = 3
        Me.TabPage54.Text = "Picture Frames Size Mix Option - Opción Mixeo de Los Tamaños de Los Cuadros"
        '
        'ExtpClose4
        '
        Me.ExtpClose4.BackColor = System.Drawing.Color.Transparent
        Me.ExtpClose4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ExtpClose4.Image = My.Resources.Resources.power_off
        Me.ExtpClose4.Location = New System.Drawing.Point(813, 17)
        Me.ExtpClose4.Name = "ExtpClose4"
        Me.ExtpClose4.Size = New System.Drawing.Size(16, 16)
        Me.ExtpClose4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ExtpClose4.TabIndex = 1652
        Me.ExtpClose4.TabStop = False
        Me.ToolTip2.SetToolTip(Me.ExtpClose4, "Exit Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Salir del Menú.")
        '
        'CollagWithTimChk
        '
        Me.CollagWithTimChk.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CollagWithTimChk.AutoSize = True
        Me.CollagWithTimChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CollagWithTimChk.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CollagWithTimChk.ForeColor = System.Drawing.Color.PeachPuff
        Me.CollagWithTimChk.Location = New System.Drawing.Point(721, 18)
        Me.CollagWithTimChk.Name = "CollagWithTimChk"
        Me.CollagWithTimChk.Size = New System.Drawing.Size(57, 17)
        Me.CollagWithTimChk.TabIndex = 1651
        Me.CollagWithTimChk.Text = "Hidden"
        Me.CollagWithTimChk.UseVisualStyleBackColor = True
        Me.CollagWithTimChk.Visible = False
        '
        'ActvCollageChk
        '
        Me.ActvCollageChk.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.ActvCollageChk.AutoSize = True
        Me.ActvCollageChk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActvCollageChk.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActvCollageChk.ForeColor = System.Drawing.Color.PeachPuff
        Me.ActvCollageChk.Location = New System.Drawing.Point(651, 18)
        Me.ActvCollageChk.Name = "ActvCollageChk"
        Me.ActvCollageChk.Size = New System.Drawing.Size(57, 17)
        Me.ActvCollageChk.TabIndex = 1650
        Me.ActvCollageChk.Text = "Hidden"
        Me.ActvCollageChk.UseVisualStyleBackColor = True
        Me.ActvCollageChk.Visible = False
        '
        'PicShrGroSizeMixChk2
        '
        Me.PicShrGroSizeMixChk2.AutoSize = True
        Me.PicShrGroSizeMixChk2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PicShrGroSizeMixChk2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicShrGroSizeMixChk2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicShrGroSizeMixChk2.ForeColor = System.Drawing.Color.White
        Me.PicShrGroSizeMixChk2.Location = New System.Drawing.Point(6, 17)
        Me.PicShrGroSizeMixChk2.Name = "PicShrGroSizeMixChk2"
        Me.PicShrGroSizeMixChk2.Size = New System.Drawing.Size(136, 17)
        Me.PicShrGroSizeMixChk2.TabIndex = 1638
        Me.PicShrGroSizeMixChk2.Text = "Picture Frame Sizing Mix"
        Me.ToolTip2.SetToolTip(Me.PicShrGroSizeMixChk2, "Mezcla deTamaños en los Cuadros Sequencialmente.")
        Me.PicShrGroSizeMixChk2.UseVisualStyleBackColor = True
        '
        'Label224
        '
        Me.Label224.AutoSize = True
        Me.Label224.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label224.ForeColor = System.Drawing.Color.White
        Me.Label224.Location = New System.Drawing.Point(338, 19)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(69, 13)
        Me.Label224.TabIndex = 1642
        Me.Label224.Text = "Shrink Timing" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ToolTip2.SetToolTip(Me.Label224, "Sequencia del Achicamiento.")
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label225.ForeColor = System.Drawing.Color.White
        Me.Label225.Location = New System.Drawing.Point(184, 19)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(100, 13)
        Me.Label225.TabIndex = 1640
        Me.Label225.Text = "Enlargement Timing" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'PicShrGroSizeMixInp2
        '
        Me.PicShrGroSizeMixInp2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicShrGroSizeMixInp2.Location = New System.Drawing.Point(149, 16)
        Me.PicShrGroSizeMixInp2.MaxLength = 4
        Me.PicShrGroSizeMixInp2.Name = "PicShrGroSizeMixInp2"
        Me.PicShrGroSizeMixInp2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PicShrGroSizeMixInp2.Size = New System.Drawing.Size(MOUSEEVENTF_MIDDLEDOWN, 20)
        Me.PicShrGroSizeMixInp2.TabIndex = 1639
        Me.PicShrGroSizeMixInp2.Text = "1"
        Me.PicShrGroSizeMixInp2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.PicShrGroSizeMixInp2, "Sequencia de la Ampliación.")
        '
        'PicShrSizeMixInp2
        '
        Me.PicShrSizeMixInp2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicShrSizeMixInp2.Location = New System.Drawing.Point(303, 16)
        Me.PicShrSizeMixInp2.MaxLength = 4
        Me.PicShrSizeMixInp2.Name = "PicShrSizeMixInp2"
        Me.PicShrSizeMixInp2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PicShrSizeMixInp2.Size = New System.Drawing.Size(MOUSEEVENTF_MIDDLEDOWN, 20)
        Me.PicShrSizeMixInp2.TabIndex = 1641
        Me.PicShrSizeMixInp2.Text = "1"
        Me.PicShrSizeMixInp2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabPage55
        '
        Me.TabPage55.BackColor = System.Drawing.Color.Black
        Me.TabPage55.Controls.Add(Me.CloseWPTPnlMnu6)
        Me.TabPage55.Controls.Add(Me.Label1011)
        Me.TabPage55.Controls.Add(Me.Label1012)
        Me.TabPage55.Controls.Add(Me.Label1013)
        Me.TabPage55.Controls.Add(Me.Label1014)
        Me.TabPage55.Controls.Add(Me.Label1015)
        Me.TabPage55.Controls.Add(Me.Label1016)
        Me.TabPage55.Controls.Add(Me.Label1017)
        Me.TabPage55.Controls.Add(Me.Label1018)
        Me.TabPage55.Controls.Add(Me.PicListSaved16)
        Me.TabPage55.Controls.Add(Me.PicListSaved15)
        Me.TabPage55.Controls.Add(Me.PicListSaved14)
        Me.TabPage55.Controls.Add(Me.PicListSaved13)
        Me.TabPage55.Controls.Add(Me.PicListSaved12)
        Me.TabPage55.Controls.Add(Me.PicListSaved11)
        Me.TabPage55.Controls.Add(Me.PicListSaved10)
        Me.TabPage55.Controls.Add(Me.PicListSaved9)
        Me.TabPage55.Location = New System.Drawing.Point(4, 22)
        Me.TabPage55.Name = "TabPage55"
        Me.TabPage55.Size = New System.Drawing.Size(836, 51)
        Me.TabPage55.TabIndex = 4
        Me.TabPage55.Text = "Saved Pictures Address - Dirección de fotografías Guardadas"
        '
        'CloseWPTPnlMnu6
        '
        Me.CloseWPTPnlMnu6.BackColor = System.Drawing.Color.Transparent
        Me.CloseWPTPnlMnu6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseWPTPnlMnu6.Image = My.Resources.Resources.power_off
        Me.CloseWPTPnlMnu6.Location = New System.Drawing.Point(813, 17)
        Me.CloseWPTPnlMnu6.Name = "CloseWPTPnlMnu6"
        Me.CloseWPTPnlMnu6.Size = New System.Drawing.Size(16, 16)
        Me.CloseWPTPnlMnu6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CloseWPTPnlMnu6.TabIndex = 1675
        Me.CloseWPTPnlMnu6.TabStop = False
        Me.ToolTip2.SetToolTip(Me.CloseWPTPnlMnu6, "Exit Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Salir del Menú.")
        '
        'Label1011
        '
        Me.Label1011.AutoSize = True
        Me.Label1011.ForeColor = System.Drawing.Color.White
        Me.Label1011.Location = New System.Drawing.Point(700, 19)
        Me.Label1011.Name = "Label1011"
        Me.Label1011.Size = New System.Drawing.Size(16, 13)
        Me.Label1011.TabIndex = 1670
        Me.Label1011.Text = "8:"
        '
        'Label1012
        '
        Me.Label1012.AutoSize = True
        Me.Label1012.ForeColor = System.Drawing.Color.White
        Me.Label1012.Location = New System.Drawing.Point(599, 19)
        Me.Label1012.Name = "Label1012"
        Me.Label1012.Size = New System.Drawing.Size(16, 13)
        Me.Label1012.TabIndex = 1672
        Me.Label1012.Text = "7:"
        '
        'Label1013
        '
        Me.Label1013.AutoSize = True
        Me.Label1013.ForeColor = System.Drawing.Color.White
        Me.Label1013.Location = New System.Drawing.Point(498, 19)
        Me.Label1013.Name = "Label1013"
        Me.Label1013.Size = New System.Drawing.Size(16, 13)
        Me.Label1013.TabIndex = 1673
        Me.Label1013.Text = "6:"
        '
        'Label1014
        '
        Me.Label1014.AutoSize = True
        Me.Label1014.ForeColor = System.Drawing.Color.White
        Me.Label1014.Location = New System.Drawing.Point(396, 19)
        Me.Label1014.Name = "Label1014"
        Me.Label1014.Size = New System.Drawing.Size(16, 13)
        Me.Label1014.TabIndex = 1674
        Me.Label1014.Text = "5:"
        '
        'Label1015
        '
        Me.Label1015.AutoSize = True
        Me.Label1015.ForeColor = System.Drawing.Color.White
        Me.Label1015.Location = New System.Drawing.Point(299, 19)
        Me.Label1015.Name = "Label1015"
        Me.Label1015.Size = New System.Drawing.Size(16, 13)
        Me.Label1015.TabIndex = 1671
        Me.Label1015.Text = "4:"
        '
        'Label1016
        '
        Me.Label1016.AutoSize = True
        Me.Label1016.ForeColor = System.Drawing.Color.White
        Me.Label1016.Location = New System.Drawing.Point(201, 19)
        Me.Label1016.Name = "Label1016"
        Me.Label1016.Size = New System.Drawing.Size(16, 13)
        Me.Label1016.TabIndex = 1668
        Me.Label1016.Text = "3:"
        '
        'Label1017
        '
        Me.Label1017.AutoSize = True
        Me.Label1017.ForeColor = System.Drawing.Color.White
        Me.Label1017.Location = New System.Drawing.Point(104, 19)
        Me.Label1017.Name = "Label1017"
        Me.Label1017.Size = New System.Drawing.Size(16, 13)
        Me.Label1017.TabIndex = 1669
        Me.Label1017.Text = "2:"
        '
        'Label1018
        '
        Me.Label1018.AutoSize = True
        Me.Label1018.ForeColor = System.Drawing.Color.White
        Me.Label1018.Location = New System.Drawing.Point(5, 19)
        Me.Label1018.Name = "Label1018"
        Me.Label1018.Size = New System.Drawing.Size(16, 13)
        Me.Label1018.TabIndex = 1667
        Me.Label1018.Text = "1:"
        '
        'PicListSaved16
        '
        Me.PicListSaved16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListSaved16.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PicListSaved16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListSaved16.Location = New System.Drawing.Point(719, 16)
        Me.PicListSaved16.Name = "PicListSaved16"
        Me.PicListSaved16.Size = New System.Drawing.Size(75, 20)
        Me.PicListSaved16.TabIndex = 76
        Me.ToolTip2.SetToolTip(Me.PicListSaved16, "Picture Saved For Frame 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografia Guardada Para el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro 8." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PicListSaved15
        '
        Me.PicListSaved15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListSaved15.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PicListSaved15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListSaved15.Location = New System.Drawing.Point(618, 16)
        Me.PicListSaved15.Name = "PicListSaved15"
        Me.PicListSaved15.Size = New System.Drawing.Size(72, 20)
        Me.PicListSaved15.TabIndex = 75
        Me.ToolTip2.SetToolTip(Me.PicListSaved15, "Picture Saved For Frame 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografia Guardada Para el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PicListSaved14
        '
        Me.PicListSaved14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListSaved14.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PicListSaved14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListSaved14.Location = New System.Drawing.Point(517, 16)
        Me.PicListSaved14.Name = "PicListSaved14"
        Me.PicListSaved14.Size = New System.Drawing.Size(75, 20)
        Me.PicListSaved14.TabIndex = 74
        Me.ToolTip2.SetToolTip(Me.PicListSaved14, "Picture Saved For Frame 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografia Guardada Para el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PicListSaved13
        '
        Me.PicListSaved13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListSaved13.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PicListSaved13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListSaved13.Location = New System.Drawing.Point(415, 16)
        Me.PicListSaved13.Name = "PicListSaved13"
        Me.PicListSaved13.Size = New System.Drawing.Size(75, 20)
        Me.PicListSaved13.TabIndex = 73
        Me.ToolTip2.SetToolTip(Me.PicListSaved13, "Picture Saved For Frame 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografia Guardada Para el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PicListSaved12
        '
        Me.PicListSaved12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListSaved12.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PicListSaved12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListSaved12.Location = New System.Drawing.Point(316, 16)
        Me.PicListSaved12.Name = "PicListSaved12"
        Me.PicListSaved12.Size = New System.Drawing.Size(75, 20)
        Me.PicListSaved12.TabIndex = 72
        Me.ToolTip2.SetToolTip(Me.PicListSaved12, "Picture Saved For Frame 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografia Guardada Para el" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cuadro 4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'PicListSaved11
        '
        Me.PicListSaved11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListSaved11.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PicListSaved11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListSaved11.Location = New System.Drawing.Point(219, 16)
        Me.PicListSaved11.Name = "PicListSaved11"
    End Sub

End Class
