Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart78()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CPlayer))
        Me.OnePicView.Location = New System.Drawing.Point(105, 349)
        Me.OnePicView.Name = "OnePicView"
        Me.OnePicView.Size = New System.Drawing.Size(105, 17)
        Me.OnePicView.TabIndex = 1558
        Me.OnePicView.Text = "View Panorama 1"
        Me.OnePicView.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.OnePicView, "Ver el Panorama 1.")
        Me.OnePicView.UseVisualStyleBackColor = False
        '
        'Label599
        '
        Me.Label599.AutoSize = True
        Me.Label599.BackColor = System.Drawing.Color.Transparent
        Me.Label599.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label599.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label599.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label599.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label599.ForeColor = System.Drawing.Color.Black
        Me.Label599.Location = New System.Drawing.Point(50, 108)
        Me.Label599.Name = "Label599"
        Me.Label599.Size = New System.Drawing.Size(183, 16)
        Me.Label599.TabIndex = 1500
        Me.Label599.Text = "Search for: MP3, Wma, Wav files."
        '
        'MainPictureChordM
        '
        Me.MainPictureChordM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MainPictureChordM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MainPictureChordM.Cursor = System.Windows.Forms.Cursors.Cross
        Me.MainPictureChordM.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.MainPictureChordM.InitialImage = Nothing
        Me.MainPictureChordM.Location = New System.Drawing.Point(0, 0)
        Me.MainPictureChordM.Name = "MainPictureChordM"
        Me.MainPictureChordM.Size = New System.Drawing.Size(1, 1)
        Me.MainPictureChordM.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.MainPictureChordM.TabIndex = 1665
        Me.MainPictureChordM.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MainPictureChordM, resources.GetString("MainPictureChordM.ToolTip"))
        Me.MainPictureChordM.Visible = False
        '
        'Timer154
        '
        Me.Timer154.Interval = 1000
        '
        'Timer155
        '
        Me.Timer155.Interval = 1000
        '
        'Timer156
        '
        Me.Timer156.Interval = 1000
        '
        'Timer157
        '
        Me.Timer157.Interval = 1000
        '
        'Timer158
        '
        Me.Timer158.Interval = 1000
        '
        'Timer159
        '
        Me.Timer159.Interval = 1000
        '
        'Timer160
        '
        Me.Timer160.Interval = 1000
        '
        'Timer161
        '
        Me.Timer161.Interval = 1000
        '
        'Timer162
        '
        Me.Timer162.Interval = 1000
        '
        'Timer163
        '
        Me.Timer163.Interval = 1000
        '
        'Timer164
        '
        Me.Timer164.Interval = 1000
        '
        'Timer165
        '
        Me.Timer165.Interval = 1000
        '
        'Timer166
        '
        Me.Timer166.Interval = 1000
        '
        'Timer167
        '
        Me.Timer167.Interval = 1000
        '
        'Timer168
        '
        Me.Timer168.Interval = 1000
        '
        'Timer169
        '
        Me.Timer169.Interval = 1000
        '
        'Timer170
        '
        Me.Timer170.Interval = 1000
        '
        'Timer171
        '
        Me.Timer171.Interval = 1000
        '
        'MovingText1
        '
        Me.MovingText1.AutoEllipsis = True
        Me.MovingText1.AutoSize = True
        Me.MovingText1.BackColor = System.Drawing.Color.Transparent
        Me.MovingText1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MovingText1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MovingText1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MovingText1.ForeColor = System.Drawing.Color.Snow
        Me.MovingText1.Location = New System.Drawing.Point(1, 307)
        Me.MovingText1.Name = "MovingText1"
        Me.MovingText1.Size = New System.Drawing.Size(39, 19)
        Me.MovingText1.TabIndex = 1601
        Me.MovingText1.Text = "CM1"
        Me.MovingText1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.MovingText1, "Texto 1.")
        Me.MovingText1.Visible = False
        '
        'MovingText2
        '
        Me.MovingText2.AutoEllipsis = True
        Me.MovingText2.AutoSize = True
        Me.MovingText2.BackColor = System.Drawing.Color.Transparent
        Me.MovingText2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MovingText2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MovingText2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MovingText2.ForeColor = System.Drawing.Color.Snow
        Me.MovingText2.Location = New System.Drawing.Point(105, 307)
        Me.MovingText2.Name = "MovingText2"
        Me.MovingText2.Size = New System.Drawing.Size(39, 19)
        Me.MovingText2.TabIndex = 1668
        Me.MovingText2.Text = "CM2"
        Me.MovingText2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.MovingText2, "Texto 2.")
        Me.MovingText2.Visible = False
        '
        'MovingText3
        '
        Me.MovingText3.AutoEllipsis = True
        Me.MovingText3.AutoSize = True
        Me.MovingText3.BackColor = System.Drawing.Color.Transparent
        Me.MovingText3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MovingText3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MovingText3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MovingText3.ForeColor = System.Drawing.Color.Snow
        Me.MovingText3.Location = New System.Drawing.Point(217, 307)
        Me.MovingText3.Name = "MovingText3"
        Me.MovingText3.Size = New System.Drawing.Size(39, 19)
        Me.MovingText3.TabIndex = 1669
        Me.MovingText3.Text = "CM3"
        Me.MovingText3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.MovingText3, "Texto 3.")
        Me.MovingText3.Visible = False
        '
        'MovingText4
        '
        Me.MovingText4.AutoEllipsis = True
        Me.MovingText4.AutoSize = True
        Me.MovingText4.BackColor = System.Drawing.Color.Transparent
        Me.MovingText4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MovingText4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MovingText4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MovingText4.ForeColor = System.Drawing.Color.Snow
        Me.MovingText4.Location = New System.Drawing.Point(327, 307)
        Me.MovingText4.Name = "MovingText4"
        Me.MovingText4.Size = New System.Drawing.Size(39, 19)
        Me.MovingText4.TabIndex = 1670
        Me.MovingText4.Text = "CM4"
        Me.MovingText4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.MovingText4, "Texto 4.")
        Me.MovingText4.Visible = False
        '
        'Timer172
        '
        Me.Timer172.Interval = 1000
        '
        'Timer173
        '
        Me.Timer173.Interval = 1000
        '
        'Timer174
        '
        Me.Timer174.Interval = 1000
        '
        'Timer175
        '
        Me.Timer175.Interval = 1000
        '
        'MovingText5
        '
        Me.MovingText5.AutoEllipsis = True
        Me.MovingText5.AutoSize = True
        Me.MovingText5.BackColor = System.Drawing.Color.Transparent
        Me.MovingText5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MovingText5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MovingText5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MovingText5.ForeColor = System.Drawing.Color.Snow
        Me.MovingText5.Location = New System.Drawing.Point(439, 307)
        Me.MovingText5.Name = "MovingText5"
        Me.MovingText5.Size = New System.Drawing.Size(39, 19)
        Me.MovingText5.TabIndex = 1671
        Me.MovingText5.Text = "CM5"
        Me.MovingText5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.MovingText5, "Texto 5.")
        Me.MovingText5.Visible = False
        '
        'MovingText6
        '
        Me.MovingText6.AutoEllipsis = True
        Me.MovingText6.AutoSize = True
        Me.MovingText6.BackColor = System.Drawing.Color.Transparent
        Me.MovingText6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MovingText6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MovingText6.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MovingText6.ForeColor = System.Drawing.Color.Snow
        Me.MovingText6.Location = New System.Drawing.Point(549, 307)
        Me.MovingText6.Name = "MovingText6"
        Me.MovingText6.Size = New System.Drawing.Size(39, 19)
        Me.MovingText6.TabIndex = 1672
        Me.MovingText6.Text = "CM6"
        Me.MovingText6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.MovingText6, "Texto 6.")
        Me.MovingText6.Visible = False
        '
        'MovingText7
        '
        Me.MovingText7.AutoEllipsis = True
        Me.MovingText7.AutoSize = True
        Me.MovingText7.BackColor = System.Drawing.Color.Transparent
        Me.MovingText7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MovingText7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MovingText7.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MovingText7.ForeColor = System.Drawing.Color.Snow
        Me.MovingText7.Location = New System.Drawing.Point(650, 307)
        Me.MovingText7.Name = "MovingText7"
        Me.MovingText7.Size = New System.Drawing.Size(39, 19)
        Me.MovingText7.TabIndex = 1673
        Me.MovingText7.Text = "CM7"
        Me.MovingText7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.MovingText7, "Texto 7.")
        Me.MovingText7.Visible = False
        '
        'MovingText8
        '
        Me.MovingText8.AutoEllipsis = True
        Me.MovingText8.AutoSize = True
        Me.MovingText8.BackColor = System.Drawing.Color.Transparent
        Me.MovingText8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MovingText8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MovingText8.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MovingText8.ForeColor = System.Drawing.Color.Snow
        Me.MovingText8.Location = New System.Drawing.Point(761, 307)
        Me.MovingText8.Name = "MovingText8"
        Me.MovingText8.Size = New System.Drawing.Size(39, 19)
        Me.MovingText8.TabIndex = 1674
        Me.MovingText8.Text = "CM8"
        Me.MovingText8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.MovingText8, "Texto 8.")
        Me.MovingText8.Visible = False
        '
        'Timer176
        '
        Me.Timer176.Interval = 1000
        '
        'Timer177
        '
        Me.Timer177.Interval = 1000
        '
        'Timer178
        '
        Me.Timer178.Interval = 1000
        '
        'Timer179
        '
        Me.Timer179.Interval = 1000
        '
        'Timer180
        '
        Me.Timer180.Interval = 1000
        '
        'Timer181
        '
        Me.Timer181.Interval = 1000
        '
        'Timer182
        '
        Me.Timer182.Interval = 1000
        '
        'Timer183
        '
        Me.Timer183.Interval = 1000
        '
        'Timer184
        '
        Me.Timer184.Interval = 1000
        '
        'Timer185
        '
        Me.Timer185.Interval = 1000
        '
        'Timer186
        '
        Me.Timer186.Interval = 1000
        '
        'Timer187
        '
        Me.Timer187.Interval = 1000
        '
        'Timer188
        '
        Me.Timer188.Interval = 1000
        '
        'Timer189
        '
        Me.Timer189.Interval = 1000
        '
        'Timer190
        '
        Me.Timer190.Interval = 1000
        '
        'Timer191
        '
        Me.Timer191.Interval = 1000
        '
        'Timer192
        '
        Me.Timer192.Interval = 1000
        '
        'Timer193
        '
        Me.Timer193.Interval = 1000
        '
        'Timer194
        '
        Me.Timer194.Interval = 1000
        '
        'Timer195
        '
        Me.Timer195.Interval = 1000
        '
        'SaveFileDialog19
        '
        Me.SaveFileDialog19.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog19.Title = "Save List / Guardar Listado"
        '
        'Timer196
        '
        Me.Timer196.Interval = 1000
        '
        'Timer197
        '
        Me.Timer197.Enabled = True
        Me.Timer197.Interval = 1000
        '
        'Timer198
        '
        Me.Timer198.Interval = 1000
        '
        'Timer199
        '
        Me.Timer199.Interval = 1000
        '
        'Timer200
        '
        Me.Timer200.Interval = 1000
        '
        'Timer201
        '
        Me.Timer201.Interval = 1000
        '
        'Timer202
        '
        Me.Timer202.Interval = 1000
        '
        'Timer203
        '
        Me.Timer203.Interval = 1000
        '
        'Timer204
        '
        Me.Timer204.Interval = 1000
        '
        'SaveFileDialog20
        '
        Me.SaveFileDialog20.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog20.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog21
        '
        Me.SaveFileDialog21.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog21.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog22
        '
        Me.SaveFileDialog22.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog22.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog23
        '
        Me.SaveFileDialog23.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog23.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog24
        '
        Me.SaveFileDialog24.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog24.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog25
        '
        Me.SaveFileDialog25.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog25.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog26
        '
        Me.SaveFileDialog26.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog26.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog27
        '
        Me.SaveFileDialog27.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog27.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog28
        '
        Me.SaveFileDialog28.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog28.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog29
        '
        Me.SaveFileDialog29.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog29.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog30
        '
        Me.SaveFileDialog30.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog30.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog31
        '
        Me.SaveFileDialog31.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog31.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog32
        '
        Me.SaveFileDialog32.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog32.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog33
        '
        Me.SaveFileDialog33.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog33.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog34
        '
        Me.SaveFileDialog34.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog34.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog35
        '
        Me.SaveFileDialog35.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog35.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog36
        '
        Me.SaveFileDialog36.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog36.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog37
        '
        Me.SaveFileDialog37.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog37.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog38
        '
        Me.SaveFileDialog38.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog38.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog39
        '
        Me.SaveFileDialog39.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog39.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog40
        '
        Me.SaveFileDialog40.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog40.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog41
        '
        Me.SaveFileDialog41.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog41.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog42
        '
        Me.SaveFileDialog42.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog42.Title = "Save List / Guardar Listado"
        '
        'SaveFileDialog43
        '
        Me.SaveFileDialog43.Filter = "Text Files|*.txt|All Files|*.*"
        Me.SaveFileDialog43.Title = "Save List / Guardar Listado"
        '
        'Timer205
        '
        Me.Timer205.Interval = 1000
        '
        'Timer206
        '
        Me.Timer206.Interval = 1000
        '
        'Timer207
        '
        Me.Timer207.Interval = 1000
        '
        'Timer208
        '
        Me.Timer208.Interval = 1000
        '
        'Timer209
        '
        Me.Timer209.Interval = 1000
        '
        'Timer210
        '
        Me.Timer210.Interval = 1000
        '
        'Timer211
        '
        Me.Timer211.Interval = 1000
        '
        'Timer212
        '
        Me.Timer212.Interval = 1000
        '
        'Timer213
        '
        Me.Timer213.Interval = 1000
        '
        'Timer214
        '
        Me.Timer214.Interval = 1000
        '
        'Timer215
        '
        Me.Timer215.Interval = 1000
        '
        'Timer216
        '
        Me.Timer216.Interval = 1000
        '
        'Timer217
        '
        Me.Timer217.Interval = 1000
        '
        'Timer218
        '
        Me.Timer218.Interval = 1000
        '
        'Timer219
        '
        Me.Timer219.Interval = 1000
        '
        'Timer220
        '
        Me.Timer220.Interval = 1000
        '
        'Timer301
        '
        Me.Timer301.Interval = 1000
        '
        'Timer302
        '
        Me.Timer302.Interval = 1000
        '
        'Timer303
        '
        Me.Timer303.Interval = 1000
        '
        'Timer304
        '
        Me.Timer304.Interval = 1000
        '
        'Timer305
        '
        Me.Timer305.Interval = 1
        '
        'OpenFileDialog30
        '
        Me.OpenFileDialog30.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog30.Multiselect = True
        Me.OpenFileDialog30.Title = "Load List / Cargar Listado"
        '
        'OpenFileDialog31
        '
        Me.OpenFileDialog31.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog31.Multiselect = True
        Me.OpenFileDialog31.Title = "Open Play List"
        '
        'OpenFileDialog32
        '
        Me.OpenFileDialog32.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog32.Multiselect = True
        Me.OpenFileDialog32.Title = "Open Play List"
        '
        'OpenFileDialog33
        '
        Me.OpenFileDialog33.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog33.Multiselect = True
        Me.OpenFileDialog33.Title = "Open Play List"
        '
        'OpenFileDialog34
        '
        Me.OpenFileDialog34.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog34.Multiselect = True
        Me.OpenFileDialog34.Title = "Open Play List"
        '
        'OpenFileDialog35
        '
        Me.OpenFileDialog35.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog35.Multiselect = True
        Me.OpenFileDialog35.Title = "Open Play List"
        '
        'OpenFileDialog36
        '
        Me.OpenFileDialog36.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog36.Multiselect = True
        Me.OpenFileDialog36.Title = "Open Play List"
        '
        'OpenFileDialog37
        '
        Me.OpenFileDialog37.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog37.Multiselect = True
        Me.OpenFileDialog37.Title = "Open Play List"
        '
        'OpenFileDialog38
        '
        Me.OpenFileDialog38.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog38.Multiselect = True
        Me.OpenFileDialog38.Title = "Open Play List"
        '
        'OpenFileDialog39
        '
        Me.OpenFileDialog39.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog39.Multiselect = True
        Me.OpenFileDialog39.Title = "Open Play List"
        '
        'OpenFileDialog40
        '
        Me.OpenFileDialog40.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog40.Multiselect = True
        Me.OpenFileDialog40.Title = "Open Play List"
        '
        'OpenFileDialog41
        '
        Me.OpenFileDialog41.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog41.Multiselect = True
        Me.OpenFileDialog41.Title = "Open Play List"
        '
        'OpenFileDialog42
        '
        Me.OpenFileDialog42.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog42.Multiselect = True
        Me.OpenFileDialog42.Title = "Open Play List"
        '
        'OpenFileDialog43
        '
        Me.OpenFileDialog43.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog43.Multiselect = True
        Me.OpenFileDialog43.Title = "Open Play List"
        '
        'OpenFileDialog44
        '
        Me.OpenFileDialog44.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog44.Multiselect = True
        Me.OpenFileDialog44.Title = "Open Play List"
        '
        'OpenFileDialog45
        '
        Me.OpenFileDialog45.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog45.Multiselect = True
        Me.OpenFileDialog45.Title = "Open Play List"
        '
        'OpenFileDialog46
        '
        Me.OpenFileDialog46.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog46.Multiselect = True
        Me.OpenFileDialog46.Title = "Open Text List"
        '
        'OpenFileDialog47
        '
        Me.OpenFileDialog47.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog47.Multiselect = True
        Me.OpenFileDialog47.Title = "Open Text List"
        '
        'OpenFileDialog48
        '
        Me.OpenFileDialog48.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog48.Multiselect = True
        Me.OpenFileDialog48.Title = "Open Text List"
        '
        'OpenFileDialog49
        '
        Me.OpenFileDialog49.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog49.Multiselect = True
        Me.OpenFileDialog49.Title = "Open Text List"
        '
        'OpenFileDialog50
        '
        Me.OpenFileDialog50.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog50.Multiselect = True
        Me.OpenFileDialog50.Title = "Open Text List"
        '
        'OpenFileDialog51
        '
        Me.OpenFileDialog51.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog51.Multiselect = True
        Me.OpenFileDialog51.Title = "Open Text List"
        '
        'OpenFileDialog52
        '
        Me.OpenFileDialog52.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog52.Multiselect = True
        Me.OpenFileDialog52.Title = "Open Text List"
        '
        'OpenFileDialog53
        '
        Me.OpenFileDialog53.Filter = "Text Files|*.txt|All Files|*.*"
        Me.OpenFileDialog53.Multiselect = True
        Me.OpenFileDialog53.Title = "Open Text List"
        '
        'Timer306
        '
        Me.Timer306.Interval = 1000
        '
        'ProgressBar10
        '
        Me.ProgressBar10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ProgressBar10.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.ProgressBar10.Location = New System.Drawing.Point(11, 207)
        Me.ProgressBar10.MarqueeAnimationSpeed = 1000
        Me.ProgressBar10.Maximum = 100000
        Me.ProgressBar10.Name = "ProgressBar10"
        Me.ProgressBar10.Size = New System.Drawing.Size(232, 2)
        Me.ProgressBar10.Step = 1
        Me.ProgressBar10.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar10.TabIndex = 1687
        '
        'SearchViewsGroupBox
        '
        Me.SearchViewsGroupBox.BackColor = System.Drawing.Color.Transparent
        Me.SearchViewsGroupBox.BackgroundImage = My.Resources.Resources.Ph7
        Me.SearchViewsGroupBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SearchViewsGroupBox.Controls.Add(Me.Label105)
        Me.SearchViewsGroupBox.Controls.Add(Me.SrchVidAndSound)
        Me.SearchViewsGroupBox.Controls.Add(Me.SearchOptPanelOff)
        Me.SearchViewsGroupBox.Controls.Add(Me.ProgressBar10)
        Me.SearchViewsGroupBox.Controls.Add(Me.Label571)
        Me.SearchViewsGroupBox.Controls.Add(Me.Label599)
        Me.SearchViewsGroupBox.Controls.Add(Me.Label570)
        Me.SearchViewsGroupBox.Controls.Add(Me.Label598)
        Me.SearchViewsGroupBox.Controls.Add(Me.popt2)
        Me.SearchViewsGroupBox.Controls.Add(Me.SoptionP8)
        Me.SearchViewsGroupBox.Controls.Add(Me.popt3)
        Me.SearchViewsGroupBox.Controls.Add(Me.ProgressBar9)
        Me.SearchViewsGroupBox.Controls.Add(Me.popt1)
        Me.SearchViewsGroupBox.Controls.Add(Me.SoptionP7)
        Me.SearchViewsGroupBox.Controls.Add(Me.Label572)
        Me.SearchViewsGroupBox.Controls.Add(Me.soundsearch)
        Me.SearchViewsGroupBox.Controls.Add(Me.SoptionP6)
        Me.SearchViewsGroupBox.Controls.Add(Me.videosearch)
        Me.SearchViewsGroupBox.Controls.Add(Me.SoptionP5)
        Me.SearchViewsGroupBox.Controls.Add(Me.popt4)
        Me.SearchViewsGroupBox.Controls.Add(Me.popt8)
        Me.SearchViewsGroupBox.Controls.Add(Me.photosearch)
        Me.SearchViewsGroupBox.Controls.Add(Me.SoptionP4)
        Me.SearchViewsGroupBox.Controls.Add(Me.Label573)
        Me.SearchViewsGroupBox.Controls.Add(Me.popt7)
        Me.SearchViewsGroupBox.Controls.Add(Me.filesearch)
        Me.SearchViewsGroupBox.Controls.Add(Me.SoptionP3)
        Me.SearchViewsGroupBox.Controls.Add(Me.RandomPicView)
        Me.SearchViewsGroupBox.Controls.Add(Me.EightPicview)
        Me.SearchViewsGroupBox.Controls.Add(Me.popt5)
        Me.SearchViewsGroupBox.Controls.Add(Me.SoptionP2)
        Me.SearchViewsGroupBox.Controls.Add(Me.SoptionP1)
        Me.SearchViewsGroupBox.Controls.Add(Me.popt6)
        Me.SearchViewsGroupBox.Controls.Add(Me.OnePicView)
        Me.SearchViewsGroupBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.SearchViewsGroupBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SearchViewsGroupBox.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchViewsGroupBox.Location = New System.Drawing.Point(3, 3)
        Me.SearchViewsGroupBox.Name = "SearchViewsGroupBox"
        Me.SearchViewsGroupBox.Size = New System.Drawing.Size(263, 229)
        Me.SearchViewsGroupBox.TabIndex = 0
        Me.SearchViewsGroupBox.TabStop = False
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.BackColor = System.Drawing.Color.Transparent
        Me.Label105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label105.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label105.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label105.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.Black
        Me.Label105.Location = New System.Drawing.Point(50, 146)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(190, 16)
        Me.Label105.TabIndex = 1690
        Me.Label105.Text = "Search for All Sound / Video files."
        '
        'SrchVidAndSound
        '
        Me.SrchVidAndSound.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SrchVidAndSound.Image = My.Resources.Resources.magnifier_zoom_in
        Me.SrchVidAndSound.Location = New System.Drawing.Point(30, 147)
        Me.SrchVidAndSound.Name = "SrchVidAndSound"
        Me.SrchVidAndSound.Size = New System.Drawing.Size(14, 14)
        Me.SrchVidAndSound.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SrchVidAndSound.TabIndex = 1689
        Me.SrchVidAndSound.TabStop = False
        Me.ToolTip2.SetToolTip(Me.SrchVidAndSound, "Buscar Archivos de Sonido.")
        '
        'SearchOptPanelOff
        '
        Me.SearchOptPanelOff.BackColor = System.Drawing.Color.Transparent
        Me.SearchOptPanelOff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SearchOptPanelOff.Image = My.Resources.Resources.power_off
        Me.SearchOptPanelOff.Location = New System.Drawing.Point(124, 210)
        Me.SearchOptPanelOff.Name = "SearchOptPanelOff"
        Me.SearchOptPanelOff.Size = New System.Drawing.Size(16, 16)
        Me.SearchOptPanelOff.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SearchOptPanelOff.TabIndex = 1688
        Me.SearchOptPanelOff.TabStop = False
        Me.ToolTip2.SetToolTip(Me.SearchOptPanelOff, "Close." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cerrar.")
        '
        'SearchOptPanel
        '
        Me.SearchOptPanel.BackColor = System.Drawing.Color.Black
        Me.SearchOptPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SearchOptPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SearchOptPanel.Controls.Add(Me.SearchViewsGroupBox)
        Me.SearchOptPanel.Cursor = System.Windows.Forms.Cursors.Cross
        Me.SearchOptPanel.Location = New System.Drawing.Point(300, 178)
        Me.SearchOptPanel.Name = "SearchOptPanel"
        Me.SearchOptPanel.Size = New System.Drawing.Size(0, 239)
        Me.SearchOptPanel.TabIndex = 1677
        '
        'Timer307
        '
        Me.Timer307.Interval = 1000
        '
        'Timer308
        '
        Me.Timer308.Interval = 1000
        '
        'Timer309
        '
        Me.Timer309.Interval = 1000
        '
        'Timer310
        '
        Me.Timer310.Interval = 1000
        '
        'Timer311
        '
        Me.Timer311.Interval = 1000
        '
        'Timer312
        '
        Me.Timer312.Interval = 1000
        '
        'Timer313
        '
        Me.Timer313.Interval = 1000
        '
        'Timer314
        '
        Me.Timer314.Interval = 1000
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 0
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        '
        'ToolTip2
        '
        Me.ToolTip2.AutomaticDelay = 0
        Me.ToolTip2.AutoPopDelay = 5000
        Me.ToolTip2.InitialDelay = 500
        Me.ToolTip2.ReshowDelay = 100
        '
        'favoriteS1
        '
        Me.favoriteS1.AutoEllipsis = True
        Me.favoriteS1.AutoSize = True
        Me.favoriteS1.BackColor = System.Drawing.Color.Transparent
        Me.favoriteS1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.favoriteS1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.favoriteS1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.favoriteS1.ForeColor = System.Drawing.Color.White
        Me.favoriteS1.Location = New System.Drawing.Point(1, 550)
        Me.favoriteS1.Name = "favoriteS1"
        Me.favoriteS1.Size = New System.Drawing.Size(46, 19)
        Me.favoriteS1.TabIndex = 1678
        Me.favoriteS1.Text = "SNG1"
        Me.favoriteS1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.favoriteS1, "Favorite Saved Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección Favorita Guardada.")
        Me.favoriteS1.Visible = False
        '
        'favoriteS2
        '
        Me.favoriteS2.AutoEllipsis = True
        Me.favoriteS2.AutoSize = True
        Me.favoriteS2.BackColor = System.Drawing.Color.Transparent
        Me.favoriteS2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.favoriteS2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.favoriteS2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.favoriteS2.ForeColor = System.Drawing.Color.White
        Me.favoriteS2.Location = New System.Drawing.Point(1, 550)
        Me.favoriteS2.Name = "favoriteS2"
        Me.favoriteS2.Size = New System.Drawing.Size(46, 19)
        Me.favoriteS2.TabIndex = 1679
        Me.favoriteS2.Text = "SNG2"
        Me.favoriteS2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.favoriteS2, "Favorite Saved Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección Favorita Guardada.")
        Me.favoriteS2.Visible = False
        '
        'favoriteS3
        '
        Me.favoriteS3.AutoEllipsis = True
        Me.favoriteS3.AutoSize = True
        Me.favoriteS3.BackColor = System.Drawing.Color.Transparent
        Me.favoriteS3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.favoriteS3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.favoriteS3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.favoriteS3.ForeColor = System.Drawing.Color.White
        Me.favoriteS3.Location = New System.Drawing.Point(1, 550)
        Me.favoriteS3.Name = "favoriteS3"
        Me.favoriteS3.Size = New System.Drawing.Size(46, 19)
        Me.favoriteS3.TabIndex = 1680
        Me.favoriteS3.Text = "SNG3"
        Me.favoriteS3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.favoriteS3, "Favorite Saved Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección Favorita Guardada.")
        Me.favoriteS3.Visible = False
        '
        'favoriteS4
        '
        Me.favoriteS4.AutoEllipsis = True
        Me.favoriteS4.AutoSize = True
        Me.favoriteS4.BackColor = System.Drawing.Color.Transparent
        Me.favoriteS4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.favoriteS4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.favoriteS4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.favoriteS4.ForeColor = System.Drawing.Color.White
        Me.favoriteS4.Location = New System.Drawing.Point(1, 550)
        Me.favoriteS4.Name = "favoriteS4"
        Me.favoriteS4.Size = New System.Drawing.Size(46, 19)
        Me.favoriteS4.TabIndex = 1681
        Me.favoriteS4.Text = "SNG4"
        Me.favoriteS4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.favoriteS4, "Favorite Saved Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección Favorita Guardada.")
        Me.favoriteS4.Visible = False
        '
        'favoriteS5
        '
        Me.favoriteS5.AutoEllipsis = True
        Me.favoriteS5.AutoSize = True
        Me.favoriteS5.BackColor = System.Drawing.Color.Transparent
        Me.favoriteS5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.favoriteS5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.favoriteS5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.favoriteS5.ForeColor = System.Drawing.Color.White
        Me.favoriteS5.Location = New System.Drawing.Point(1, 550)
        Me.favoriteS5.Name = "favoriteS5"
        Me.favoriteS5.Size = New System.Drawing.Size(46, 19)
        Me.favoriteS5.TabIndex = 1682
        Me.favoriteS5.Text = "SNG5"
        Me.favoriteS5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.favoriteS5, "Favorite Saved Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección Favorita Guardada.")
        Me.favoriteS5.Visible = False
        '
        'favoriteS7
        '
        Me.favoriteS7.AutoEllipsis = True
        Me.favoriteS7.AutoSize = True
        Me.favoriteS7.BackColor = System.Drawing.Color.Transparent
        Me.favoriteS7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.favoriteS7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.favoriteS7.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.favoriteS7.ForeColor = System.Drawing.Color.White
        Me.favoriteS7.Location = New System.Drawing.Point(1, 550)
        Me.favoriteS7.Name = "favoriteS7"
        Me.favoriteS7.Size = New System.Drawing.Size(46, 19)
        Me.favoriteS7.TabIndex = 1683
        Me.favoriteS7.Text = "SNG7"
        Me.favoriteS7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.favoriteS7, "Favorite Saved Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección Favorita Guardada.")
        Me.favoriteS7.Visible = False
        '
        'favoriteS8
        '
        Me.favoriteS8.AutoEllipsis = True
        Me.favoriteS8.AutoSize = True
        Me.favoriteS8.BackColor = System.Drawing.Color.Transparent
        Me.favoriteS8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.favoriteS8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.favoriteS8.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.favoriteS8.ForeColor = System.Drawing.Color.White
        Me.favoriteS8.Location = New System.Drawing.Point(1, 550)
        Me.favoriteS8.Name = "favoriteS8"
        Me.favoriteS8.Size = New System.Drawing.Size(46, 19)
        Me.favoriteS8.TabIndex = 1684
        Me.favoriteS8.Text = "SNG8"
        Me.favoriteS8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.favoriteS8, "Favorite Saved Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección Favorita Guardada.")
        Me.favoriteS8.Visible = False
        '
        'favoriteS9
        '
        Me.favoriteS9.AutoEllipsis = True
        Me.favoriteS9.AutoSize = True
        Me.favoriteS9.BackColor = System.Drawing.Color.Transparent
        Me.favoriteS9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.favoriteS9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.favoriteS9.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.favoriteS9.ForeColor = System.Drawing.Color.White
        Me.favoriteS9.Location = New System.Drawing.Point(1, 550)
        Me.favoriteS9.Name = "favoriteS9"
        Me.favoriteS9.Size = New System.Drawing.Size(46, 19)
        Me.favoriteS9.TabIndex = 1685
        Me.favoriteS9.Text = "SNG9"
        Me.favoriteS9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.favoriteS9, "Favorite Saved Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección Favorita Guardada.")
        Me.favoriteS9.Visible = False
        '
        'favoriteS10
        '
        Me.favoriteS10.AutoEllipsis = True
        Me.favoriteS10.AutoSize = True
        Me.favoriteS10.BackColor = System.Drawing.Color.Transparent
        Me.favoriteS10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.favoriteS10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.favoriteS10.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.favoriteS10.ForeColor = System.Drawing.Color.White
        Me.favoriteS10.Location = New System.Drawing.Point(1, 550)
        Me.favoriteS10.Name = "favoriteS10"
        Me.favoriteS10.Size = New System.Drawing.Size(54, 19)
        Me.favoriteS10.TabIndex = 1686
        Me.favoriteS10.Text = "SNG10"
        Me.favoriteS10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.favoriteS10, "Favorite Saved Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección Favorita Guardada.")
        Me.favoriteS10.Visible = False
        '
        'favoriteS11
        '
        Me.favoriteS11.AutoEllipsis = True
        Me.favoriteS11.AutoSize = True
        Me.favoriteS11.BackColor = System.Drawing.Color.Transparent
        Me.favoriteS11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.favoriteS11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.favoriteS11.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.favoriteS11.ForeColor = System.Drawing.Color.White
        Me.favoriteS11.Location = New System.Drawing.Point(1, 550)
        Me.favoriteS11.Name = "favoriteS11"
        Me.favoriteS11.Size = New System.Drawing.Size(54, 19)
        Me.favoriteS11.TabIndex = 1687
        Me.favoriteS11.Text = "SNG11"
        Me.favoriteS11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.favoriteS11, "Favorite Saved Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección Favorita Guardada.")
        Me.favoriteS11.Visible = False
        '
        'favoriteS12
        '
        Me.favoriteS12.AutoEllipsis = True
        Me.favoriteS12.AutoSize = True
        Me.favoriteS12.BackColor = System.Drawing.Color.Transparent
        Me.favoriteS12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.favoriteS12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.favoriteS12.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.favoriteS12.ForeColor = System.Drawing.Color.White
        Me.favoriteS12.Location = New System.Drawing.Point(1, 550)
        Me.favoriteS12.Name = "favoriteS12"
        Me.favoriteS12.Size = New System.Drawing.Size(54, 19)
        Me.favoriteS12.TabIndex = 1688
        Me.favoriteS12.Text = "SNG12"
        Me.favoriteS12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.favoriteS12, "Favorite Saved Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección Favorita Guardada.")
        Me.favoriteS12.Visible = False
        '
        'favoriteS13
        '
        Me.favoriteS13.AutoEllipsis = True
        Me.favoriteS13.AutoSize = True
        Me.favoriteS13.BackColor = System.Drawing.Color.Transparent
        Me.favoriteS13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.favoriteS13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.favoriteS13.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.favoriteS13.ForeColor = System.Drawing.Color.White
        Me.favoriteS13.Location = New System.Drawing.Point(1, 550)
        Me.favoriteS13.Name = "favoriteS13"
        Me.favoriteS13.Size = New System.Drawing.Size(54, 19)
        Me.favoriteS13.TabIndex = 1689
        Me.favoriteS13.Text = "SNG13"
        Me.favoriteS13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.favoriteS13, "Favorite Saved Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección Favorita Guardada.")
        Me.favoriteS13.Visible = False
        '
        'favoriteS6
        '
        Me.favoriteS6.AutoEllipsis = True
        Me.favoriteS6.AutoSize = True
        Me.favoriteS6.BackColor = System.Drawing.Color.Transparent
        Me.favoriteS6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.favoriteS6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.favoriteS6.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.favoriteS6.ForeColor = System.Drawing.Color.White
        Me.favoriteS6.Location = New System.Drawing.Point(1, 550)
        Me.favoriteS6.Name = "favoriteS6"
        Me.favoriteS6.Size = New System.Drawing.Size(46, 19)
        Me.favoriteS6.TabIndex = 1690
        Me.favoriteS6.Text = "SNG6"
        Me.favoriteS6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.favoriteS6, "Favorite Saved Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección Favorita Guardada.")
        Me.favoriteS6.Visible = False
        '
        'ASelectText
        '
        Me.ASelectText.AutoEllipsis = True
        Me.ASelectText.AutoSize = True
        Me.ASelectText.BackColor = System.Drawing.Color.Transparent
        Me.ASelectText.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ASelectText.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ASelectText.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ASelectText.ForeColor = System.Drawing.Color.White
        Me.ASelectText.Location = New System.Drawing.Point(22, 550)
        Me.ASelectText.Name = "ASelectText"
        Me.ASelectText.Size = New System.Drawing.Size(10, 13)
        Me.ASelectText.TabIndex = 1691
        Me.ASelectText.Text = "."
        Me.ASelectText.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.ASelectText, "Selection to Choose." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección a Escoger.")
        Me.ASelectText.Visible = False
        '
        'ASelectText2
        '
        Me.ASelectText2.AutoEllipsis = True
        Me.ASelectText2.AutoSize = True
        Me.ASelectText2.BackColor = System.Drawing.Color.Transparent
        Me.ASelectText2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ASelectText2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ASelectText2.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ASelectText2.ForeColor = System.Drawing.Color.White
        Me.ASelectText2.Location = New System.Drawing.Point(22, 550)
        Me.ASelectText2.Name = "ASelectText2"
        Me.ASelectText2.Size = New System.Drawing.Size(10, 13)
        Me.ASelectText2.TabIndex = 1692
        Me.ASelectText2.Text = "."
        Me.ASelectText2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.ASelectText2, "Selection to Choose." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección a Escoger.")
        Me.ASelectText2.Visible = False
        '
        'ASelectText3
        '
        Me.ASelectText3.AutoEllipsis = True
        Me.ASelectText3.AutoSize = True
        Me.ASelectText3.BackColor = System.Drawing.Color.Transparent
        Me.ASelectText3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ASelectText3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ASelectText3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ASelectText3.ForeColor = System.Drawing.Color.White
        Me.ASelectText3.Location = New System.Drawing.Point(22, 550)
        Me.ASelectText3.Name = "ASelectText3"
        Me.ASelectText3.Size = New System.Drawing.Size(10, 13)
        Me.ASelectText3.TabIndex = 1693
        Me.ASelectText3.Text = "."
        Me.ASelectText3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.ASelectText3, "Selection to Choose." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección a Escoger.")
        Me.ASelectText3.Visible = False
        '
        'ASelectText4
        '
        Me.ASelectText4.AutoEllipsis = True
        Me.ASelectText4.AutoSize = True
        Me.ASelectText4.BackColor = System.Drawing.Color.Transparent
        Me.ASelectText4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ASelectText4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ASelectText4.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ASelectText4.ForeColor = System.Drawing.Color.White
        Me.ASelectText4.Location = New System.Drawing.Point(22, 550)
        Me.ASelectText4.Name = "ASelectText4"
        Me.ASelectText4.Size = New System.Drawing.Size(10, 13)
        Me.ASelectText4.TabIndex = 1694
        Me.ASelectText4.Text = "."
        Me.ASelectText4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.ASelectText4, "Selection to Choose." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección a Escoger.")
        Me.ASelectText4.Visible = False
        '
        'ASelectText5
        '
        Me.ASelectText5.AutoEllipsis = True
        Me.ASelectText5.AutoSize = True
        Me.ASelectText5.BackColor = System.Drawing.Color.Transparent
        Me.ASelectText5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ASelectText5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ASelectText5.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ASelectText5.ForeColor = System.Drawing.Color.White
        Me.ASelectText5.Location = New System.Drawing.Point(22, 550)
        Me.ASelectText5.Name = "ASelectText5"
        Me.ASelectText5.Size = New System.Drawing.Size(10, 13)
        Me.ASelectText5.TabIndex = 1695
        Me.ASelectText5.Text = "."
        Me.ASelectText5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.ASelectText5, "Selection to Choose." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección a Escoger.")
        Me.ASelectText5.Visible = False
        '
        'ASelectText6
        '
        Me.ASelectText6.AutoEllipsis = True
        Me.ASelectText6.AutoSize = True
        Me.ASelectText6.BackColor = System.Drawing.Color.Transparent
        Me.ASelectText6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ASelectText6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ASelectText6.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ASelectText6.ForeColor = System.Drawing.Color.White
        Me.ASelectText6.Location = New System.Drawing.Point(22, 550)
        Me.ASelectText6.Name = "ASelectText6"
        Me.ASelectText6.Size = New System.Drawing.Size(10, 13)
        Me.ASelectText6.TabIndex = 1696
        Me.ASelectText6.Text = "."
        Me.ASelectText6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.ASelectText6, "Selection to Choose." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección a Escoger.")
        Me.ASelectText6.Visible = False
        '
        'ASelectText7
        '
        Me.ASelectText7.AutoEllipsis = True
        Me.ASelectText7.AutoSize = True
        Me.ASelectText7.BackColor = System.Drawing.Color.Transparent
        Me.ASelectText7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ASelectText7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ASelectText7.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ASelectText7.ForeColor = System.Drawing.Color.White
        Me.ASelectText7.Location = New System.Drawing.Point(22, 550)
        Me.ASelectText7.Name = "ASelectText7"
        Me.ASelectText7.Size = New System.Drawing.Size(10, 13)
        Me.ASelectText7.TabIndex = 1697
        Me.ASelectText7.Text = "."
        Me.ASelectText7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.ASelectText7, "Selection to Choose." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección a Escoger.")
        Me.ASelectText7.Visible = False
        '
        'ASelectText8
        '
        Me.ASelectText8.AutoEllipsis = True
        Me.ASelectText8.AutoSize = True
        Me.ASelectText8.BackColor = System.Drawing.Color.Transparent
        Me.ASelectText8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ASelectText8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ASelectText8.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ASelectText8.ForeColor = System.Drawing.Color.White
        Me.ASelectText8.Location = New System.Drawing.Point(22, 550)
        Me.ASelectText8.Name = "ASelectText8"
        Me.ASelectText8.Size = New System.Drawing.Size(10, 13)
        Me.ASelectText8.TabIndex = 1698
        Me.ASelectText8.Text = "."
        Me.ASelectText8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.ASelectText8, "Selection to Choose." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección a Escoger.")
        Me.ASelectText8.Visible = False
        '
        'favoriteS14
        '
        Me.favoriteS14.AutoEllipsis = True
        Me.favoriteS14.AutoSize = True
        Me.favoriteS14.BackColor = System.Drawing.Color.Transparent
        Me.favoriteS14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.favoriteS14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.favoriteS14.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.favoriteS14.ForeColor = System.Drawing.Color.White
        Me.favoriteS14.Location = New System.Drawing.Point(1, 550)
        Me.favoriteS14.Name = "favoriteS14"
        Me.favoriteS14.Size = New System.Drawing.Size(54, 19)
        Me.favoriteS14.TabIndex = 1699
        Me.favoriteS14.Text = "SNG14"
        Me.favoriteS14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.favoriteS14, "Favorite Saved Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección Favorita Guardada.")
        Me.favoriteS14.Visible = False
        '
        'favoriteS16
        '
        Me.favoriteS16.AutoEllipsis = True
        Me.favoriteS16.AutoSize = True
        Me.favoriteS16.BackColor = System.Drawing.Color.Transparent
        Me.favoriteS16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.favoriteS16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.favoriteS16.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.favoriteS16.ForeColor = System.Drawing.Color.White
        Me.favoriteS16.Location = New System.Drawing.Point(1, 550)
        Me.favoriteS16.Name = "favoriteS16"
        Me.favoriteS16.Size = New System.Drawing.Size(54, 19)
        Me.favoriteS16.TabIndex = 1700
        Me.favoriteS16.Text = "SNG16"
        Me.favoriteS16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.favoriteS16, "Favorite Saved Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección Favorita Guardada.")
        Me.favoriteS16.Visible = False
        '
        'favoriteS15
        '
        Me.favoriteS15.AutoEllipsis = True
        Me.favoriteS15.AutoSize = True
        Me.favoriteS15.BackColor = System.Drawing.Color.Transparent
        Me.favoriteS15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.favoriteS15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.favoriteS15.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.favoriteS15.ForeColor = System.Drawing.Color.White
        Me.favoriteS15.Location = New System.Drawing.Point(1, 550)
        Me.favoriteS15.Name = "favoriteS15"
        Me.favoriteS15.Size = New System.Drawing.Size(54, 19)
        Me.favoriteS15.TabIndex = 1701
        Me.favoriteS15.Text = "SNG15"
        Me.favoriteS15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.favoriteS15, "Favorite Saved Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección Favorita Guardada.")
        Me.favoriteS15.Visible = False
        '
        'favoriteS17
        '
        Me.favoriteS17.AutoEllipsis = True
        Me.favoriteS17.AutoSize = True
        Me.favoriteS17.BackColor = System.Drawing.Color.Transparent
        Me.favoriteS17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.favoriteS17.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.favoriteS17.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.favoriteS17.ForeColor = System.Drawing.Color.White
        Me.favoriteS17.Location = New System.Drawing.Point(1, 550)
        Me.favoriteS17.Name = "favoriteS17"
        Me.favoriteS17.Size = New System.Drawing.Size(54, 19)
        Me.favoriteS17.TabIndex = 1702
        Me.favoriteS17.Text = "SNG17"
        Me.favoriteS17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.favoriteS17, "Favorite Saved Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección Favorita Guardada.")
        Me.favoriteS17.Visible = False
        '
        'favoriteS18
        '
        Me.favoriteS18.AutoEllipsis = True
        Me.favoriteS18.AutoSize = True
        Me.favoriteS18.BackColor = System.Drawing.Color.Transparent
        Me.favoriteS18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.favoriteS18.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.favoriteS18.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.favoriteS18.ForeColor = System.Drawing.Color.White
        Me.favoriteS18.Location = New System.Drawing.Point(1, 550)
        Me.favoriteS18.Name = "favoriteS18"
        Me.favoriteS18.Size = New System.Drawing.Size(54, 19)
        Me.favoriteS18.TabIndex = 1703
        Me.favoriteS18.Text = "SNG18"
        Me.favoriteS18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.favoriteS18, "Favorite Saved Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección Favorita Guardada.")
        Me.favoriteS18.Visible = False
        '
        'favoriteS19
        '
        Me.favoriteS19.AutoEllipsis = True
        Me.favoriteS19.AutoSize = True
        Me.favoriteS19.BackColor = System.Drawing.Color.Transparent
        Me.favoriteS19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.favoriteS19.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.favoriteS19.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.favoriteS19.ForeColor = System.Drawing.Color.White
        Me.favoriteS19.Location = New System.Drawing.Point(1, 550)
        Me.favoriteS19.Name = "favoriteS19"
        Me.favoriteS19.Size = New System.Drawing.Size(54, 19)
        Me.favoriteS19.TabIndex = 1704
        Me.favoriteS19.Text = "SNG19"
        Me.favoriteS19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip2.SetToolTip(Me.favoriteS19, "Favorite Saved Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección Favorita Guardada.")
    End Sub


End Class
