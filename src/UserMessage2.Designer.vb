<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserMessage2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserMessage2))
        Me.Msg3 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Msg3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Msg3
        '
        Me.Msg3.Controls.Add(Me.Label2)
        Me.Msg3.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Msg3.Location = New System.Drawing.Point(9, 2)
        Me.Msg3.Name = "Msg3"
        Me.Msg3.Size = New System.Drawing.Size(658, 55)
        Me.Msg3.TabIndex = 4
        Me.Msg3.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Label2.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label2.Location = New System.Drawing.Point(144, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(393, 33)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Web Category is about to Change."
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'UserMessage2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(677, 65)
        Me.Controls.Add(Me.Msg3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "UserMessage2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "UserMessage2"
        Me.TopMost = True
        Me.TransparencyKey = System.Drawing.Color.Black
        Me.Msg3.ResumeLayout(False)
        Me.Msg3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Msg3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
End Class
