<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ControlReset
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ControlReset))
        Me.StartCollageBtn = New System.Windows.Forms.Button()
        Me.StopCollagebtn = New System.Windows.Forms.Button()
        Me.MesgColor = New System.Windows.Forms.Button()
        Me.MesgFont = New System.Windows.Forms.Button()
        Me.ScanClose = New System.Windows.Forms.Button()
        Me.MinimixeMenu = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MaximizeMenu = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'StartCollageBtn
        '
        Me.StartCollageBtn.BackgroundImage = My.Resources.Resources.Ph7
        Me.StartCollageBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StartCollageBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StartCollageBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartCollageBtn.ForeColor = System.Drawing.Color.DarkRed
        Me.StartCollageBtn.Location = New System.Drawing.Point(1, 1)
        Me.StartCollageBtn.Name = "StartCollageBtn"
        Me.StartCollageBtn.Size = New System.Drawing.Size(289, 57)
        Me.StartCollageBtn.TabIndex = 350
        Me.StartCollageBtn.Text = "Start Collage"
        Me.StartCollageBtn.UseVisualStyleBackColor = True
        Me.StartCollageBtn.Visible = False
        '
        'StopCollagebtn
        '
        Me.StopCollagebtn.BackgroundImage = My.Resources.Resources.Ph7
        Me.StopCollagebtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StopCollagebtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StopCollagebtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StopCollagebtn.ForeColor = System.Drawing.Color.DarkRed
        Me.StopCollagebtn.Location = New System.Drawing.Point(1, 1)
        Me.StopCollagebtn.Name = "StopCollagebtn"
        Me.StopCollagebtn.Size = New System.Drawing.Size(289, 57)
        Me.StopCollagebtn.TabIndex = 1691
        Me.StopCollagebtn.Text = "Stop Collage"
        Me.ToolTip1.SetToolTip(Me.StopCollagebtn, "Start or Stop Collage III Mode." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Poner en Marcha o detener e" & _
                "l" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "estado del modo Collage III.")
        Me.StopCollagebtn.UseVisualStyleBackColor = True
        '
        'MesgColor
        '
        Me.MesgColor.BackColor = System.Drawing.Color.Black
        Me.MesgColor.Cursor = System.Windows.Forms.Cursors.Cross
        Me.MesgColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MesgColor.ForeColor = System.Drawing.Color.White
        Me.MesgColor.Location = New System.Drawing.Point(280, 59)
        Me.MesgColor.Name = "MesgColor"
        Me.MesgColor.Size = New System.Drawing.Size(10, 10)
        Me.MesgColor.TabIndex = 1693
        Me.ToolTip1.SetToolTip(Me.MesgColor, "Move." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mover." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.MesgColor.UseVisualStyleBackColor = False
        '
        'MesgFont
        '
        Me.MesgFont.BackColor = System.Drawing.Color.Black
        Me.MesgFont.Cursor = System.Windows.Forms.Cursors.Cross
        Me.MesgFont.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MesgFont.ForeColor = System.Drawing.Color.White
        Me.MesgFont.Location = New System.Drawing.Point(1, 59)
        Me.MesgFont.Name = "MesgFont"
        Me.MesgFont.Size = New System.Drawing.Size(10, 10)
        Me.MesgFont.TabIndex = 1694
        Me.ToolTip1.SetToolTip(Me.MesgFont, "Move." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mover.")
        Me.MesgFont.UseVisualStyleBackColor = False
        '
        'ScanClose
        '
        Me.ScanClose.BackColor = System.Drawing.Color.Red
        Me.ScanClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ScanClose.FlatAppearance.BorderColor = System.Drawing.Color.Olive
        Me.ScanClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScanClose.ForeColor = System.Drawing.Color.White
        Me.ScanClose.Location = New System.Drawing.Point(27, 59)
        Me.ScanClose.Name = "ScanClose"
        Me.ScanClose.Size = New System.Drawing.Size(239, 10)
        Me.ScanClose.TabIndex = 1695
        Me.ToolTip1.SetToolTip(Me.ScanClose, "Close." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cerrar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.ScanClose.UseVisualStyleBackColor = False
        '
        'MinimixeMenu
        '
        Me.MinimixeMenu.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MinimixeMenu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MinimixeMenu.FlatAppearance.BorderSize = 0
        Me.MinimixeMenu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MinimixeMenu.Image = My.Resources.Resources.layout_split_vertical
        Me.MinimixeMenu.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.MinimixeMenu.Location = New System.Drawing.Point(14, 57)
        Me.MinimixeMenu.Name = "MinimixeMenu"
        Me.MinimixeMenu.Size = New System.Drawing.Size(9, 9)
        Me.MinimixeMenu.TabIndex = 1890
        Me.ToolTip1.SetToolTip(Me.MinimixeMenu, "Minimize." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Minimizar.")
        Me.MinimixeMenu.UseVisualStyleBackColor = True
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 0
        Me.ToolTip1.AutoPopDelay = 5000
        '
        'MaximizeMenu
        '
        Me.MaximizeMenu.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.MaximizeMenu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MaximizeMenu.FlatAppearance.BorderSize = 0
        Me.MaximizeMenu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MaximizeMenu.Image = My.Resources.Resources.layout_split_vertical
        Me.MaximizeMenu.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.MaximizeMenu.Location = New System.Drawing.Point(268, 57)
        Me.MaximizeMenu.Name = "MaximizeMenu"
        Me.MaximizeMenu.Size = New System.Drawing.Size(9, 9)
        Me.MaximizeMenu.TabIndex = 1891
        Me.ToolTip1.SetToolTip(Me.MaximizeMenu, "Minimize." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Minimizar.")
        Me.MaximizeMenu.UseVisualStyleBackColor = True
        '
        'ControlReset
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(291, 70)
        Me.Controls.Add(Me.MinimixeMenu)
        Me.Controls.Add(Me.ScanClose)
        Me.Controls.Add(Me.MesgFont)
        Me.Controls.Add(Me.MesgColor)
        Me.Controls.Add(Me.MaximizeMenu)
        Me.Controls.Add(Me.StopCollagebtn)
        Me.Controls.Add(Me.StartCollageBtn)
        Me.Cursor = System.Windows.Forms.Cursors.Cross
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "ControlReset"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "START / STOP COLLAGE"
        Me.TransparencyKey = System.Drawing.Color.Black
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents StartCollageBtn As System.Windows.Forms.Button
    Friend WithEvents StopCollagebtn As System.Windows.Forms.Button
    Friend WithEvents MesgColor As System.Windows.Forms.Button
    Friend WithEvents MesgFont As System.Windows.Forms.Button
    Friend WithEvents ScanClose As System.Windows.Forms.Button
    Friend WithEvents MinimixeMenu As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents MaximizeMenu As System.Windows.Forms.Button
End Class
