<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InstantMessaging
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InstantMessaging))
        Me.MesgFont = New System.Windows.Forms.Button()
        Me.MesgColor = New System.Windows.Forms.Button()
        Me.RemindMeTBox = New System.Windows.Forms.RichTextBox()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.RemindMeTBoxY = New System.Windows.Forms.RichTextBox()
        Me.UseTimeExt = New System.Windows.Forms.RichTextBox()
        Me.Offbtn = New System.Windows.Forms.PictureBox()
        Me.Sync = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label509 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ElapTime = New System.Windows.Forms.Label()
        CType(Me.Offbtn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MesgFont
        '
        Me.MesgFont.BackColor = System.Drawing.Color.LightSalmon
        Me.MesgFont.Cursor = System.Windows.Forms.Cursors.Cross
        Me.MesgFont.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MesgFont.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MesgFont.ForeColor = System.Drawing.Color.White
        Me.MesgFont.Location = New System.Drawing.Point(7, 5)
        Me.MesgFont.Name = "MesgFont"
        Me.MesgFont.Size = New System.Drawing.Size(5, 5)
        Me.MesgFont.TabIndex = 1440
        Me.ToolTip1.SetToolTip(Me.MesgFont, "Move to Desired Location." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mover a la Localidad Deseada.")
        Me.MesgFont.UseVisualStyleBackColor = False
        Me.MesgFont.Visible = False
        '
        'MesgColor
        '
        Me.MesgColor.BackColor = System.Drawing.Color.Tomato
        Me.MesgColor.Cursor = System.Windows.Forms.Cursors.Cross
        Me.MesgColor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MesgColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MesgColor.ForeColor = System.Drawing.Color.White
        Me.MesgColor.Location = New System.Drawing.Point(7, 31)
        Me.MesgColor.Name = "MesgColor"
        Me.MesgColor.Size = New System.Drawing.Size(5, 5)
        Me.MesgColor.TabIndex = 1444
        Me.ToolTip1.SetToolTip(Me.MesgColor, "Move to Desired Location." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mover a la Localidad Deseada.")
        Me.MesgColor.UseVisualStyleBackColor = False
        Me.MesgColor.Visible = False
        '
        'RemindMeTBox
        '
        Me.RemindMeTBox.BackColor = System.Drawing.Color.DimGray
        Me.RemindMeTBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RemindMeTBox.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemindMeTBox.ForeColor = System.Drawing.Color.White
        Me.RemindMeTBox.Location = New System.Drawing.Point(62, 8)
        Me.RemindMeTBox.MaxLength = 4
        Me.RemindMeTBox.Multiline = False
        Me.RemindMeTBox.Name = "RemindMeTBox"
        Me.RemindMeTBox.Size = New System.Drawing.Size(46, 24)
        Me.RemindMeTBox.TabIndex = 1443
        Me.RemindMeTBox.Text = ""
        Me.ToolTip1.SetToolTip(Me.RemindMeTBox, "Change Location for X." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar la Localidad de X." & Global.Microsoft.VisualBasic.ChrW(13) & "" &
                Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Move to a desired Location." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mover a una Localid" &
                "ad deseada.")
        '
        'RemindMeTBoxY
        '
        Me.RemindMeTBoxY.BackColor = System.Drawing.Color.DimGray
        Me.RemindMeTBoxY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RemindMeTBoxY.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemindMeTBoxY.ForeColor = System.Drawing.Color.White
        Me.RemindMeTBoxY.Location = New System.Drawing.Point(150, 8)
        Me.RemindMeTBoxY.MaxLength = 4
        Me.RemindMeTBoxY.Multiline = False
        Me.RemindMeTBoxY.Name = "RemindMeTBoxY"
        Me.RemindMeTBoxY.Size = New System.Drawing.Size(46, 24)
        Me.RemindMeTBoxY.TabIndex = 1445
        Me.RemindMeTBoxY.Text = ""
        Me.ToolTip1.SetToolTip(Me.RemindMeTBoxY, "Change Location for Y." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar la Localidad de Y." & Global.Microsoft.VisualBasic.ChrW(13) & "" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Move to a desired Location." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mover a una Localidad deseada." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'UseTimeExt
        '
        Me.UseTimeExt.BackColor = System.Drawing.Color.DimGray
        Me.UseTimeExt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UseTimeExt.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UseTimeExt.ForeColor = System.Drawing.Color.White
        Me.UseTimeExt.Location = New System.Drawing.Point(415, 8)
        Me.UseTimeExt.MaxLength = 4
        Me.UseTimeExt.Multiline = False
        Me.UseTimeExt.Name = "UseTimeExt"
        Me.UseTimeExt.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.UseTimeExt.Size = New System.Drawing.Size(46, 24)
        Me.UseTimeExt.TabIndex = 1668
        Me.UseTimeExt.Text = ""
        Me.ToolTip1.SetToolTip(Me.UseTimeExt, "Change Timer in Seconds." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Cronómetro en Segundos." & Global.Microsoft.VisualBasic.ChrW(13) & "" &
                Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Move to a desired Location." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mover a una Localidad deseada." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Offbtn
        '
        Me.Offbtn.BackgroundImage = Global.PELNELIA.My.Resources.Resources.bgroundBlack
        Me.Offbtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Offbtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Offbtn.ErrorImage = Global.PELNELIA.My.Resources.Resources.bgroundBlack
        Me.Offbtn.Image = Global.PELNELIA.My.Resources.Resources.minus
        Me.Offbtn.Location = New System.Drawing.Point(11, 15)
        Me.Offbtn.Name = "Offbtn"
        Me.Offbtn.Size = New System.Drawing.Size(11, 10)
        Me.Offbtn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Offbtn.TabIndex = 1671
        Me.Offbtn.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Offbtn, "Minimize." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Minimizar.")
        '
        'Sync
        '
        Me.Sync.AutoSize = True
        Me.Sync.BackColor = System.Drawing.Color.Black
        Me.Sync.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Sync.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Sync.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Sync.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sync.ForeColor = System.Drawing.Color.White
        Me.Sync.Location = New System.Drawing.Point(396, 15)
        Me.Sync.Name = "Sync"
        Me.Sync.Size = New System.Drawing.Size(12, 11)
        Me.Sync.TabIndex = 2021
        Me.ToolTip1.SetToolTip(Me.Sync, "Sync timing with Web Display Change." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sincronizar el Tiempo con el de la Vista Previa de Navegación.")
        Me.Sync.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(336, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 25)
        Me.Label3.TabIndex = 1672
        Me.Label3.Text = "Sync:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label3, "Sync timing with Web Display Change." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sincronizar el Tiempo con el de la Vista Previa de Navegación.")
        '
        'Label509
        '
        Me.Label509.AutoSize = True
        Me.Label509.BackColor = System.Drawing.Color.Transparent
        Me.Label509.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label509.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label509.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label509.ForeColor = System.Drawing.Color.White
        Me.Label509.Location = New System.Drawing.Point(32, 7)
        Me.Label509.Name = "Label509"
        Me.Label509.Size = New System.Drawing.Size(26, 25)
        Me.Label509.TabIndex = 1666
        Me.Label509.Text = "x:"
        Me.Label509.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(120, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(26, 25)
        Me.Label1.TabIndex = 1667
        Me.Label1.Text = "y:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(212, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(118, 25)
        Me.Label2.TabIndex = 1669
        Me.Label2.Text = "Action Timer:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ElapTime
        '
        Me.ElapTime.AutoSize = True
        Me.ElapTime.BackColor = System.Drawing.Color.Transparent
        Me.ElapTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ElapTime.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ElapTime.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ElapTime.ForeColor = System.Drawing.Color.White
        Me.ElapTime.Location = New System.Drawing.Point(467, 12)
        Me.ElapTime.Name = "ElapTime"
        Me.ElapTime.Size = New System.Drawing.Size(2, 17)
        Me.ElapTime.TabIndex = 1670
        Me.ElapTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'InstantMessaging
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(563, 40)
        Me.Controls.Add(Me.Sync)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Offbtn)
        Me.Controls.Add(Me.ElapTime)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.UseTimeExt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label509)
        Me.Controls.Add(Me.RemindMeTBoxY)
        Me.Controls.Add(Me.MesgFont)
        Me.Controls.Add(Me.MesgColor)
        Me.Controls.Add(Me.RemindMeTBox)
        Me.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "InstantMessaging"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LOCATION PICKER"
        Me.ToolTip1.SetToolTip(Me, "Location Picker." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Recogedor de Localización.")
        Me.TopMost = True
        Me.TransparencyKey = System.Drawing.Color.Black
        CType(Me.Offbtn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MesgFont As System.Windows.Forms.Button
    Friend WithEvents MesgColor As System.Windows.Forms.Button
    Friend WithEvents RemindMeTBox As System.Windows.Forms.RichTextBox
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents RemindMeTBoxY As System.Windows.Forms.RichTextBox
    Friend WithEvents Label509 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents UseTimeExt As System.Windows.Forms.RichTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ElapTime As System.Windows.Forms.Label
    Friend WithEvents Offbtn As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Sync As System.Windows.Forms.CheckBox
End Class
