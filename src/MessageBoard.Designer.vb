<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MessageBoard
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MessageBoard))
        Me.MessgClose2 = New System.Windows.Forms.Button()
        Me.MesgFont = New System.Windows.Forms.Button()
        Me.RemindMeTBox = New System.Windows.Forms.RichTextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MesgColor = New System.Windows.Forms.Button()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.SuspendLayout()
        '
        'MessgClose2
        '
        Me.MessgClose2.BackColor = System.Drawing.Color.Red
        Me.MessgClose2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MessgClose2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.MessgClose2.FlatAppearance.BorderSize = 0
        Me.MessgClose2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MessgClose2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MessgClose2.ForeColor = System.Drawing.Color.White
        Me.MessgClose2.Location = New System.Drawing.Point(0, 88)
        Me.MessgClose2.Name = "MessgClose2"
        Me.MessgClose2.Size = New System.Drawing.Size(549, 7)
        Me.MessgClose2.TabIndex = 979
        Me.ToolTip1.SetToolTip(Me.MessgClose2, "Close Message." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cerrar Mensaje.")
        Me.MessgClose2.UseVisualStyleBackColor = False
        '
        'MesgFont
        '
        Me.MesgFont.BackColor = System.Drawing.Color.SaddleBrown
        Me.MesgFont.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MesgFont.Dock = System.Windows.Forms.DockStyle.Top
        Me.MesgFont.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MesgFont.ForeColor = System.Drawing.Color.White
        Me.MesgFont.Location = New System.Drawing.Point(537, 0)
        Me.MesgFont.Name = "MesgFont"
        Me.MesgFont.Size = New System.Drawing.Size(12, 10)
        Me.MesgFont.TabIndex = 978
        Me.ToolTip1.SetToolTip(Me.MesgFont, "Change Message Font." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Tamaño y Estilo de la Let" & _
        "ra.")
        Me.MesgFont.UseVisualStyleBackColor = False
        '
        'RemindMeTBox
        '
        Me.RemindMeTBox.BackColor = System.Drawing.Color.DimGray
        Me.RemindMeTBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RemindMeTBox.Dock = System.Windows.Forms.DockStyle.Left
        Me.RemindMeTBox.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemindMeTBox.ForeColor = System.Drawing.Color.White
        Me.RemindMeTBox.Location = New System.Drawing.Point(0, 0)
        Me.RemindMeTBox.Name = "RemindMeTBox"
        Me.RemindMeTBox.Size = New System.Drawing.Size(537, 88)
        Me.RemindMeTBox.TabIndex = 1438
        Me.RemindMeTBox.Text = ""
        Me.ToolTip1.SetToolTip(Me.RemindMeTBox, "Move Message to Read." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mover Mensage a Leer.")
        '
        'MesgColor
        '
        Me.MesgColor.BackColor = System.Drawing.Color.Tomato
        Me.MesgColor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MesgColor.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.MesgColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MesgColor.ForeColor = System.Drawing.Color.White
        Me.MesgColor.Location = New System.Drawing.Point(537, 78)
        Me.MesgColor.Name = "MesgColor"
        Me.MesgColor.Size = New System.Drawing.Size(12, 10)
        Me.MesgColor.TabIndex = 1439
        Me.ToolTip1.SetToolTip(Me.MesgColor, "Change The Message Background Color." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Color del Trasfondo " & _
        "del Texto.")
        Me.MesgColor.UseVisualStyleBackColor = False
        '
        'MessageBoard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(549, 95)
        Me.Controls.Add(Me.MesgFont)
        Me.Controls.Add(Me.MesgColor)
        Me.Controls.Add(Me.RemindMeTBox)
        Me.Controls.Add(Me.MessgClose2)
        Me.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "MessageBoard"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Collage Instant Messaging Receiver"
        Me.ToolTip1.SetToolTip(Me, "Move Message." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mover el Mensaje.")
        Me.TransparencyKey = System.Drawing.Color.Black
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MessgClose2 As System.Windows.Forms.Button
    Friend WithEvents MesgFont As System.Windows.Forms.Button
    Friend WithEvents RemindMeTBox As System.Windows.Forms.RichTextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents MesgColor As System.Windows.Forms.Button
End Class
