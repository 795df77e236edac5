<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserMessage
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserMessage))
        Me.Msg1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ExtWebTimingMsg = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Msg2 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Msg1.SuspendLayout()
        Me.Msg2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Msg1
        '
        Me.Msg1.Controls.Add(Me.Label1)
        Me.Msg1.Controls.Add(Me.ExtWebTimingMsg)
        Me.Msg1.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Msg1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Msg1.ForeColor = System.Drawing.Color.White
        Me.Msg1.Location = New System.Drawing.Point(8, -2)
        Me.Msg1.Name = "Msg1"
        Me.Msg1.Size = New System.Drawing.Size(658, 64)
        Me.Msg1.TabIndex = 1
        Me.Msg1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Msg1, "User Message." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mensaje al Usuario.")
        Me.Msg1.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Label1.Font = New System.Drawing.Font("Calibri", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Orange
        Me.Label1.Location = New System.Drawing.Point(506, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 29)
        Me.Label1.TabIndex = 1
        Me.Label1.Visible = False
        '
        'ExtWebTimingMsg
        '
        Me.ExtWebTimingMsg.AutoSize = True
        Me.ExtWebTimingMsg.Cursor = System.Windows.Forms.Cursors.Cross
        Me.ExtWebTimingMsg.Font = New System.Drawing.Font("Calibri", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExtWebTimingMsg.ForeColor = System.Drawing.Color.OrangeRed
        Me.ExtWebTimingMsg.Location = New System.Drawing.Point(6, 24)
        Me.ExtWebTimingMsg.Name = "ExtWebTimingMsg"
        Me.ExtWebTimingMsg.Size = New System.Drawing.Size(507, 29)
        Me.ExtWebTimingMsg.TabIndex = 0
        Me.ExtWebTimingMsg.Text = "Web Navigation Timer will end in approximately: "
        '
        'Msg2
        '
        Me.Msg2.Controls.Add(Me.Label3)
        Me.Msg2.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Msg2.Location = New System.Drawing.Point(8, 2)
        Me.Msg2.Name = "Msg2"
        Me.Msg2.Size = New System.Drawing.Size(658, 60)
        Me.Msg2.TabIndex = 2
        Me.Msg2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Msg2, "User Message." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mensaje al Usuario.")
        Me.Msg2.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Label3.Font = New System.Drawing.Font("Calibri", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label3.Location = New System.Drawing.Point(34, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(610, 33)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Some Web Pages may not be Supported for Preview. "
        '
        'Timer1
        '
        Me.Timer1.Interval = 10000
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'Timer3
        '
        Me.Timer3.Interval = 1000
        '
        'UserMessage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(678, 70)
        Me.Controls.Add(Me.Msg2)
        Me.Controls.Add(Me.Msg1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "UserMessage"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "USER MESSAGE"
        Me.TransparencyKey = System.Drawing.Color.Black
        Me.Msg1.ResumeLayout(False)
        Me.Msg1.PerformLayout()
        Me.Msg2.ResumeLayout(False)
        Me.Msg2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Msg1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ExtWebTimingMsg As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Msg2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
End Class
