<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOpacity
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormOpacity))
        Me.ScanClose = New System.Windows.Forms.Button()
        Me.MesgFont = New System.Windows.Forms.Button()
        Me.MesgColor = New System.Windows.Forms.Button()
        Me.MainTrackBar = New System.Windows.Forms.TrackBar()
        Me.LabelOpacity = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PopOutPicsRbtn = New System.Windows.Forms.RadioButton()
        Me.MainControlRbtn = New System.Windows.Forms.RadioButton()
        Me.PicOption = New System.Windows.Forms.TextBox()
        Me.CollageWVRbtn = New System.Windows.Forms.RadioButton()
        Me.CollageIIRbtn = New System.Windows.Forms.RadioButton()
        Me.CollageWTxtRbtn = New System.Windows.Forms.RadioButton()
        Me.CollageWWebRbtn = New System.Windows.Forms.RadioButton()
        Me.ExtMonControlRbtn = New System.Windows.Forms.RadioButton()
        Me.PopOutTxtsRbtn = New System.Windows.Forms.RadioButton()
        Me.TxtOption = New System.Windows.Forms.TextBox()
        Me.MinimzwWidg = New System.Windows.Forms.PictureBox()
        Me.ScanBtn = New System.Windows.Forms.Button()
        CType(Me.MainTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinimzwWidg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ScanClose
        '
        Me.ScanClose.BackColor = System.Drawing.Color.Red
        Me.ScanClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ScanClose.FlatAppearance.BorderColor = System.Drawing.Color.Olive
        Me.ScanClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScanClose.ForeColor = System.Drawing.Color.White
        Me.ScanClose.Location = New System.Drawing.Point(11, 254)
        Me.ScanClose.Name = "ScanClose"
        Me.ScanClose.Size = New System.Drawing.Size(160, 10)
        Me.ScanClose.TabIndex = 1690
        Me.ToolTip1.SetToolTip(Me.ScanClose, "Close." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cerrar.")
        Me.ScanClose.UseVisualStyleBackColor = False
        '
        'MesgFont
        '
        Me.MesgFont.BackColor = System.Drawing.Color.Black
        Me.MesgFont.Cursor = System.Windows.Forms.Cursors.Cross
        Me.MesgFont.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MesgFont.ForeColor = System.Drawing.Color.White
        Me.MesgFont.Location = New System.Drawing.Point(1, 254)
        Me.MesgFont.Name = "MesgFont"
        Me.MesgFont.Size = New System.Drawing.Size(10, 10)
        Me.MesgFont.TabIndex = 1692
        Me.ToolTip1.SetToolTip(Me.MesgFont, "Minimize." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Minimizar.")
        Me.MesgFont.UseVisualStyleBackColor = False
        '
        'MesgColor
        '
        Me.MesgColor.BackColor = System.Drawing.Color.Black
        Me.MesgColor.Cursor = System.Windows.Forms.Cursors.Cross
        Me.MesgColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MesgColor.ForeColor = System.Drawing.Color.White
        Me.MesgColor.Location = New System.Drawing.Point(170, 254)
        Me.MesgColor.Name = "MesgColor"
        Me.MesgColor.Size = New System.Drawing.Size(10, 10)
        Me.MesgColor.TabIndex = 1693
        Me.ToolTip1.SetToolTip(Me.MesgColor, "Minimize." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Minimizar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.MesgColor.UseVisualStyleBackColor = False
        '
        'MainTrackBar
        '
        Me.MainTrackBar.BackColor = System.Drawing.Color.DimGray
        Me.MainTrackBar.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.MainTrackBar.Location = New System.Drawing.Point(72, 38)
        Me.MainTrackBar.Maximum = 100
        Me.MainTrackBar.Name = "MainTrackBar"
        Me.MainTrackBar.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.MainTrackBar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MainTrackBar.Size = New System.Drawing.Size(45, 37)
        Me.MainTrackBar.TabIndex = 1694
        Me.MainTrackBar.Tag = ""
        Me.MainTrackBar.TickFrequency = 5
        Me.MainTrackBar.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.ToolTip1.SetToolTip(Me.MainTrackBar, "Shadow Control." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Control de Sombra.")
        '
        'LabelOpacity
        '
        Me.LabelOpacity.AutoSize = True
        Me.LabelOpacity.BackColor = System.Drawing.Color.Black
        Me.LabelOpacity.ForeColor = System.Drawing.Color.White
        Me.LabelOpacity.Location = New System.Drawing.Point(129, 49)
        Me.LabelOpacity.Name = "LabelOpacity"
        Me.LabelOpacity.Size = New System.Drawing.Size(36, 13)
        Me.LabelOpacity.TabIndex = 1695
        Me.LabelOpacity.Text = "100 %"
        Me.ToolTip1.SetToolTip(Me.LabelOpacity, "Shadow Percent." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Porciento de Sombra.")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(89, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(10, 9)
        Me.Label1.TabIndex = 1696
        Me.Label1.Text = "+"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Black
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(89, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(8, 12)
        Me.Label2.TabIndex = 1697
        Me.Label2.Text = "-"
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 0
        Me.ToolTip1.AutoPopDelay = 5000
        '
        'PopOutPicsRbtn
        '
        Me.PopOutPicsRbtn.AutoSize = True
        Me.PopOutPicsRbtn.BackColor = System.Drawing.Color.Black
        Me.PopOutPicsRbtn.Checked = True
        Me.PopOutPicsRbtn.FlatAppearance.BorderSize = 0
        Me.PopOutPicsRbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PopOutPicsRbtn.ForeColor = System.Drawing.Color.White
        Me.PopOutPicsRbtn.Location = New System.Drawing.Point(17, 191)
        Me.PopOutPicsRbtn.Name = "PopOutPicsRbtn"
        Me.PopOutPicsRbtn.Size = New System.Drawing.Size(136, 17)
        Me.PopOutPicsRbtn.TabIndex = 1937
        Me.PopOutPicsRbtn.TabStop = True
        Me.PopOutPicsRbtn.Text = "Pop Out Picture Frames"
        Me.ToolTip1.SetToolTip(Me.PopOutPicsRbtn, "Change Playlists." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar Listados.")
        Me.PopOutPicsRbtn.UseVisualStyleBackColor = False
        '
        'MainControlRbtn
        '
        Me.MainControlRbtn.AutoSize = True
        Me.MainControlRbtn.BackColor = System.Drawing.Color.Black
        Me.MainControlRbtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MainControlRbtn.FlatAppearance.BorderSize = 0
        Me.MainControlRbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MainControlRbtn.ForeColor = System.Drawing.Color.White
        Me.MainControlRbtn.Location = New System.Drawing.Point(17, 83)
        Me.MainControlRbtn.Name = "MainControlRbtn"
        Me.MainControlRbtn.Size = New System.Drawing.Size(94, 17)
        Me.MainControlRbtn.TabIndex = 1936
        Me.MainControlRbtn.Text = "Main Controller"
        Me.ToolTip1.SetToolTip(Me.MainControlRbtn, "Change Main Picture." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar Fotografía en el Controlador Principal.")
        Me.MainControlRbtn.UseVisualStyleBackColor = False
        '
        'PicOption
        '
        Me.PicOption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicOption.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicOption.ForeColor = System.Drawing.Color.Black
        Me.PicOption.Location = New System.Drawing.Point(153, 190)
        Me.PicOption.MaxLength = 2
        Me.PicOption.Name = "PicOption"
        Me.PicOption.Size = New System.Drawing.Size(19, 18)
        Me.PicOption.TabIndex = 1935
        Me.PicOption.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.PicOption, "Enter Picture Frame to Resize." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar el Número del Marco de" & _
                " Fotografía a Cambiar.")
        '
        'CollageWVRbtn
        '
        Me.CollageWVRbtn.AutoSize = True
        Me.CollageWVRbtn.BackColor = System.Drawing.Color.Black
        Me.CollageWVRbtn.FlatAppearance.BorderSize = 0
        Me.CollageWVRbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CollageWVRbtn.ForeColor = System.Drawing.Color.White
        Me.CollageWVRbtn.Location = New System.Drawing.Point(17, 137)
        Me.CollageWVRbtn.Name = "CollageWVRbtn"
        Me.CollageWVRbtn.Size = New System.Drawing.Size(111, 17)
        Me.CollageWVRbtn.TabIndex = 1933
        Me.CollageWVRbtn.Text = "Collage with Video"
        Me.ToolTip1.SetToolTip(Me.CollageWVRbtn, "Change Pop Out Picture." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar Fotografía Saltante." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CollageWVRbtn.UseVisualStyleBackColor = False
        '
        'CollageIIRbtn
        '
        Me.CollageIIRbtn.AutoSize = True
        Me.CollageIIRbtn.BackColor = System.Drawing.Color.Black
        Me.CollageIIRbtn.FlatAppearance.BorderSize = 0
        Me.CollageIIRbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CollageIIRbtn.ForeColor = System.Drawing.Color.White
        Me.CollageIIRbtn.Location = New System.Drawing.Point(17, 119)
        Me.CollageIIRbtn.Name = "CollageIIRbtn"
        Me.CollageIIRbtn.Size = New System.Drawing.Size(68, 17)
        Me.CollageIIRbtn.TabIndex = 1931
        Me.CollageIIRbtn.Text = "Collage II"
        Me.ToolTip1.SetToolTip(Me.CollageIIRbtn, "Change Main Picture." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar Fotografía en el Controlador Principal.")
        Me.CollageIIRbtn.UseVisualStyleBackColor = False
        '
        'CollageWTxtRbtn
        '
        Me.CollageWTxtRbtn.AutoSize = True
        Me.CollageWTxtRbtn.BackColor = System.Drawing.Color.Black
        Me.CollageWTxtRbtn.FlatAppearance.BorderSize = 0
        Me.CollageWTxtRbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CollageWTxtRbtn.ForeColor = System.Drawing.Color.White
        Me.CollageWTxtRbtn.Location = New System.Drawing.Point(17, 155)
        Me.CollageWTxtRbtn.Name = "CollageWTxtRbtn"
        Me.CollageWTxtRbtn.Size = New System.Drawing.Size(105, 17)
        Me.CollageWTxtRbtn.TabIndex = 1932
        Me.CollageWTxtRbtn.Text = "Collage with Text"
        Me.ToolTip1.SetToolTip(Me.CollageWTxtRbtn, "Change External Picture." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar Fotografía Externa del Monito" & _
                "r." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CollageWTxtRbtn.UseVisualStyleBackColor = False
        '
        'CollageWWebRbtn
        '
        Me.CollageWWebRbtn.AutoSize = True
        Me.CollageWWebRbtn.BackColor = System.Drawing.Color.Black
        Me.CollageWWebRbtn.FlatAppearance.BorderSize = 0
        Me.CollageWWebRbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CollageWWebRbtn.ForeColor = System.Drawing.Color.White
        Me.CollageWWebRbtn.Location = New System.Drawing.Point(17, 173)
        Me.CollageWWebRbtn.Name = "CollageWWebRbtn"
        Me.CollageWWebRbtn.Size = New System.Drawing.Size(107, 17)
        Me.CollageWWebRbtn.TabIndex = 1938
        Me.CollageWWebRbtn.Text = "Collage with Web"
        Me.ToolTip1.SetToolTip(Me.CollageWWebRbtn, "Change External Picture." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar Fotografía Externa del Monito" & _
                "r." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.CollageWWebRbtn.UseVisualStyleBackColor = False
        '
        'ExtMonControlRbtn
        '
        Me.ExtMonControlRbtn.AutoSize = True
        Me.ExtMonControlRbtn.BackColor = System.Drawing.Color.Black
        Me.ExtMonControlRbtn.FlatAppearance.BorderSize = 0
        Me.ExtMonControlRbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExtMonControlRbtn.ForeColor = System.Drawing.Color.White
        Me.ExtMonControlRbtn.Location = New System.Drawing.Point(17, 101)
        Me.ExtMonControlRbtn.Name = "ExtMonControlRbtn"
        Me.ExtMonControlRbtn.Size = New System.Drawing.Size(99, 17)
        Me.ExtMonControlRbtn.TabIndex = 1939
        Me.ExtMonControlRbtn.Text = "External Screen"
        Me.ToolTip1.SetToolTip(Me.ExtMonControlRbtn, "Change Main Picture." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar Fotografía en el Controlador Principal.")
        Me.ExtMonControlRbtn.UseVisualStyleBackColor = False
        '
        'PopOutTxtsRbtn
        '
        Me.PopOutTxtsRbtn.AutoSize = True
        Me.PopOutTxtsRbtn.BackColor = System.Drawing.Color.Black
        Me.PopOutTxtsRbtn.FlatAppearance.BorderSize = 0
        Me.PopOutTxtsRbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PopOutTxtsRbtn.ForeColor = System.Drawing.Color.White
        Me.PopOutTxtsRbtn.Location = New System.Drawing.Point(17, 209)
        Me.PopOutTxtsRbtn.Name = "PopOutTxtsRbtn"
        Me.PopOutTxtsRbtn.Size = New System.Drawing.Size(92, 17)
        Me.PopOutTxtsRbtn.TabIndex = 1941
        Me.PopOutTxtsRbtn.Text = "Pop Out Texts"
        Me.ToolTip1.SetToolTip(Me.PopOutTxtsRbtn, "Change Playlists." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar Listados.")
        Me.PopOutTxtsRbtn.UseVisualStyleBackColor = False
        '
        'TxtOption
        '
        Me.TxtOption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtOption.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtOption.ForeColor = System.Drawing.Color.Black
        Me.TxtOption.Location = New System.Drawing.Point(153, 209)
        Me.TxtOption.MaxLength = 2
        Me.TxtOption.Name = "TxtOption"
        Me.TxtOption.Size = New System.Drawing.Size(19, 18)
        Me.TxtOption.TabIndex = 1940
        Me.TxtOption.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TxtOption, "Enter Picture Frame to Resize." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar el Número del Marco de" & _
                " Fotografía a Cambiar.")
        '
        'MinimzwWidg
        '
        Me.MinimzwWidg.BackColor = System.Drawing.Color.Black
        Me.MinimzwWidg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MinimzwWidg.Image = My.Resources.Resources.minus
        Me.MinimzwWidg.Location = New System.Drawing.Point(85, 235)
        Me.MinimzwWidg.Name = "MinimzwWidg"
        Me.MinimzwWidg.Size = New System.Drawing.Size(12, 10)
        Me.MinimzwWidg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MinimzwWidg.TabIndex = 1942
        Me.MinimzwWidg.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MinimzwWidg, "Minimize." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Minimizar.")
        '
        'ScanBtn
        '
        Me.ScanBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ScanBtn.Cursor = System.Windows.Forms.Cursors.Cross
        Me.ScanBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ScanBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScanBtn.ForeColor = System.Drawing.Color.Tan
        Me.ScanBtn.Location = New System.Drawing.Point(1, 1)
        Me.ScanBtn.Name = "ScanBtn"
        Me.ScanBtn.Size = New System.Drawing.Size(180, 31)
        Me.ScanBtn.TabIndex = 350
        Me.ScanBtn.Text = "COLLAGES SHADOW" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CONTROL"
        Me.ScanBtn.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ScanBtn.UseVisualStyleBackColor = True
        '
        'FormOpacity
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(182, 266)
        Me.Controls.Add(Me.MinimzwWidg)
        Me.Controls.Add(Me.PopOutTxtsRbtn)
        Me.Controls.Add(Me.TxtOption)
        Me.Controls.Add(Me.ExtMonControlRbtn)
        Me.Controls.Add(Me.CollageWWebRbtn)
        Me.Controls.Add(Me.PopOutPicsRbtn)
        Me.Controls.Add(Me.MainControlRbtn)
        Me.Controls.Add(Me.PicOption)
        Me.Controls.Add(Me.CollageWVRbtn)
        Me.Controls.Add(Me.CollageIIRbtn)
        Me.Controls.Add(Me.CollageWTxtRbtn)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LabelOpacity)
        Me.Controls.Add(Me.MainTrackBar)
        Me.Controls.Add(Me.MesgColor)
        Me.Controls.Add(Me.MesgFont)
        Me.Controls.Add(Me.ScanClose)
        Me.Controls.Add(Me.ScanBtn)
        Me.Cursor = System.Windows.Forms.Cursors.Cross
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "FormOpacity"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SHADOW CONTROL"
        Me.ToolTip1.SetToolTip(Me, "Controlador de Sombra.")
        Me.TransparencyKey = System.Drawing.Color.Black
        CType(Me.MainTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MinimzwWidg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ScanClose As System.Windows.Forms.Button
    Friend WithEvents MesgFont As System.Windows.Forms.Button
    Friend WithEvents MesgColor As System.Windows.Forms.Button
    Friend WithEvents MainTrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents LabelOpacity As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents PopOutPicsRbtn As System.Windows.Forms.RadioButton
    Friend WithEvents MainControlRbtn As System.Windows.Forms.RadioButton
    Friend WithEvents PicOption As System.Windows.Forms.TextBox
    Friend WithEvents CollageWVRbtn As System.Windows.Forms.RadioButton
    Friend WithEvents CollageIIRbtn As System.Windows.Forms.RadioButton
    Friend WithEvents CollageWTxtRbtn As System.Windows.Forms.RadioButton
    Friend WithEvents CollageWWebRbtn As System.Windows.Forms.RadioButton
    Friend WithEvents ExtMonControlRbtn As System.Windows.Forms.RadioButton
    Friend WithEvents PopOutTxtsRbtn As System.Windows.Forms.RadioButton
    Friend WithEvents TxtOption As System.Windows.Forms.TextBox
    Friend WithEvents MinimzwWidg As System.Windows.Forms.PictureBox
    Friend WithEvents ScanBtn As System.Windows.Forms.Button
End Class
