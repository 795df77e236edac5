Option Compare Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class progressload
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
        Me.EstadoContenido = New System.Windows.Forms.Label()
        Me.EstadoCorrida = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.SuspendLayout()
        '
        'EstadoContenido
        '
        Me.EstadoContenido.AutoSize = True
        Me.EstadoContenido.BackColor = System.Drawing.Color.Transparent
        Me.EstadoContenido.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EstadoContenido.ForeColor = System.Drawing.Color.Ivory
        Me.EstadoContenido.Location = New System.Drawing.Point(16, 5)
        Me.EstadoContenido.Name = "EstadoContenido"
        Me.EstadoContenido.Size = New System.Drawing.Size(279, 13)
        Me.EstadoContenido.TabIndex = 7
        Me.EstadoContenido.Text = "File name and address / Nombre del archivo y su dirección"
        '
        'EstadoCorrida
        '
        Me.EstadoCorrida.AutoSize = True
        Me.EstadoCorrida.BackColor = System.Drawing.Color.Transparent
        Me.EstadoCorrida.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EstadoCorrida.ForeColor = System.Drawing.Color.Ivory
        Me.EstadoCorrida.Location = New System.Drawing.Point(16, 51)
        Me.EstadoCorrida.Name = "EstadoCorrida"
        Me.EstadoCorrida.Size = New System.Drawing.Size(138, 13)
        Me.EstadoCorrida.TabIndex = 6
        Me.EstadoCorrida.Text = "Status / Estado de la corrida"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(15, 23)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(529, 22)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 4
        '
        'progressload
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(560, 70)
        Me.Controls.Add(Me.EstadoContenido)
        Me.Controls.Add(Me.EstadoCorrida)
        Me.Controls.Add(Me.ProgressBar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "progressload"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "      Loading Selections..."
        Me.TransparencyKey = System.Drawing.Color.Black
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents EstadoContenido As System.Windows.Forms.Label
    Friend WithEvents EstadoCorrida As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
End Class
