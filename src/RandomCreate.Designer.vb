<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RandomCreate
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RandomCreate))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.StopScanPics = New System.Windows.Forms.Button()
        Me.ScanPics = New System.Windows.Forms.Button()
        Me.MesgColor = New System.Windows.Forms.Button()
        Me.MesgFont = New System.Windows.Forms.Button()
        Me.ScanClose = New System.Windows.Forms.Button()
        Me.ScanBtn = New System.Windows.Forms.Button()
        Me.StopScanBtn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 0
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        '
        'StopScanPics
        '
        Me.StopScanPics.BackColor = System.Drawing.Color.Red
        Me.StopScanPics.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StopScanPics.FlatAppearance.BorderSize = 0
        Me.StopScanPics.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StopScanPics.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StopScanPics.ForeColor = System.Drawing.Color.White
        Me.StopScanPics.Location = New System.Drawing.Point(159, 42)
        Me.StopScanPics.Name = "StopScanPics"
        Me.StopScanPics.Size = New System.Drawing.Size(10, 10)
        Me.StopScanPics.TabIndex = 1701
        Me.ToolTip1.SetToolTip(Me.StopScanPics, "Stop Picture Scan." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Detener el Oteador de las Fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.StopScanPics.UseVisualStyleBackColor = False
        Me.StopScanPics.Visible = False
        '
        'ScanPics
        '
        Me.ScanPics.BackColor = System.Drawing.Color.Transparent
        Me.ScanPics.BackgroundImage = My.Resources.Resources.minus
        Me.ScanPics.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ScanPics.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ScanPics.FlatAppearance.BorderSize = 0
        Me.ScanPics.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ScanPics.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScanPics.ForeColor = System.Drawing.Color.YellowGreen
        Me.ScanPics.Location = New System.Drawing.Point(4, 43)
        Me.ScanPics.Name = "ScanPics"
        Me.ScanPics.Size = New System.Drawing.Size(8, 9)
        Me.ScanPics.TabIndex = 1700
        Me.ToolTip1.SetToolTip(Me.ScanPics, "Minimize." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Minimizar.")
        Me.ScanPics.UseVisualStyleBackColor = False
        '
        'MesgColor
        '
        Me.MesgColor.BackColor = System.Drawing.Color.Black
        Me.MesgColor.Cursor = System.Windows.Forms.Cursors.Cross
        Me.MesgColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MesgColor.ForeColor = System.Drawing.Color.White
        Me.MesgColor.Location = New System.Drawing.Point(173, 42)
        Me.MesgColor.Name = "MesgColor"
        Me.MesgColor.Size = New System.Drawing.Size(10, 10)
        Me.MesgColor.TabIndex = 1699
        Me.ToolTip1.SetToolTip(Me.MesgColor, "Move." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mover.")
        Me.MesgColor.UseVisualStyleBackColor = False
        Me.MesgColor.Visible = False
        '
        'MesgFont
        '
        Me.MesgFont.BackColor = System.Drawing.Color.Black
        Me.MesgFont.Cursor = System.Windows.Forms.Cursors.Cross
        Me.MesgFont.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MesgFont.ForeColor = System.Drawing.Color.White
        Me.MesgFont.Location = New System.Drawing.Point(15, 42)
        Me.MesgFont.Name = "MesgFont"
        Me.MesgFont.Size = New System.Drawing.Size(10, 10)
        Me.MesgFont.TabIndex = 1698
        Me.ToolTip1.SetToolTip(Me.MesgFont, "Move the Control." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mover el Control.")
        Me.MesgFont.UseVisualStyleBackColor = False
        '
        'ScanClose
        '
        Me.ScanClose.BackColor = System.Drawing.Color.Red
        Me.ScanClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ScanClose.FlatAppearance.BorderColor = System.Drawing.Color.Olive
        Me.ScanClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScanClose.ForeColor = System.Drawing.Color.White
        Me.ScanClose.Location = New System.Drawing.Point(26, 42)
        Me.ScanClose.Name = "ScanClose"
        Me.ScanClose.Size = New System.Drawing.Size(209, 10)
        Me.ScanClose.TabIndex = 1696
        Me.ToolTip1.SetToolTip(Me.ScanClose, "Close." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cerrar.")
        Me.ScanClose.UseVisualStyleBackColor = False
        '
        'ScanBtn
        '
        Me.ScanBtn.BackgroundImage = My.Resources.Resources.Ph7
        Me.ScanBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ScanBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ScanBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScanBtn.ForeColor = System.Drawing.Color.DarkRed
        Me.ScanBtn.Location = New System.Drawing.Point(1, 3)
        Me.ScanBtn.Name = "ScanBtn"
        Me.ScanBtn.Size = New System.Drawing.Size(234, 38)
        Me.ScanBtn.TabIndex = 1695
        Me.ScanBtn.Text = "CHANGE TEMPLATE"
        Me.ToolTip1.SetToolTip(Me.ScanBtn, "Change the Pictures Frame Template." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar la Plantilla de los Cuadros de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "las F" & _
                "otografías.")
        Me.ScanBtn.UseVisualStyleBackColor = True
        '
        'StopScanBtn
        '
        Me.StopScanBtn.BackgroundImage = My.Resources.Resources.Ph7
        Me.StopScanBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StopScanBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StopScanBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StopScanBtn.ForeColor = System.Drawing.Color.DarkRed
        Me.StopScanBtn.Location = New System.Drawing.Point(1, 4)
        Me.StopScanBtn.Name = "StopScanBtn"
        Me.StopScanBtn.Size = New System.Drawing.Size(182, 37)
        Me.StopScanBtn.TabIndex = 1697
        Me.StopScanBtn.Text = "Stop Scan"
        Me.StopScanBtn.UseVisualStyleBackColor = True
        Me.StopScanBtn.Visible = False
        '
        'RandomCreate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(237, 54)
        Me.Controls.Add(Me.ScanClose)
        Me.Controls.Add(Me.StopScanPics)
        Me.Controls.Add(Me.ScanPics)
        Me.Controls.Add(Me.MesgColor)
        Me.Controls.Add(Me.MesgFont)
        Me.Controls.Add(Me.ScanBtn)
        Me.Controls.Add(Me.StopScanBtn)
        Me.Cursor = System.Windows.Forms.Cursors.Cross
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "RandomCreate"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CHANGE FRAME TEMPLATES"
        Me.ToolTip1.SetToolTip(Me, "Frame Templates." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Plantillas de Cuadros.")
        Me.TransparencyKey = System.Drawing.Color.Black
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents StopScanPics As System.Windows.Forms.Button
    Friend WithEvents ScanPics As System.Windows.Forms.Button
    Friend WithEvents MesgColor As System.Windows.Forms.Button
    Friend WithEvents MesgFont As System.Windows.Forms.Button
    Friend WithEvents ScanClose As System.Windows.Forms.Button
    Friend WithEvents ScanBtn As System.Windows.Forms.Button
    Friend WithEvents StopScanBtn As System.Windows.Forms.Button
End Class
