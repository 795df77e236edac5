<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CreatePic16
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CreatePic16))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CreatePictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.WebPreview = New System.Windows.Forms.CheckBox()
        Me.PelneliaPreview = New System.Windows.Forms.PictureBox()
        Me.LinkToLookFor = New System.Windows.Forms.TextBox()
        Me.DirectAccess = New System.Windows.Forms.PictureBox()
        Me.cmplayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.CurrentPage = New System.Windows.Forms.Label()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.CreatePictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PelneliaPreview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DirectAccess, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmplayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CreatePictureBox1
        '
        Me.CreatePictureBox1.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.CreatePictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CreatePictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CreatePictureBox1.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.CreatePictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.CreatePictureBox1.Name = "CreatePictureBox1"
        Me.CreatePictureBox1.Size = New System.Drawing.Size(667, 40)
        Me.CreatePictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CreatePictureBox1.TabIndex = 1
        Me.CreatePictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.CreatePictureBox1, "Pop Out Picture 16." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografía Saltante 16.")
        '
        'Panel1
        '
        Me.Panel1.AllowDrop = True
        Me.Panel1.BackColor = System.Drawing.Color.DimGray
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.SizeWE
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(662, 0)
        Me.Panel1.MinimumSize = New System.Drawing.Size(5, 190)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(5, 190)
        Me.Panel1.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.Panel1, "Resize." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Tamaño.")
        '
        'Panel2
        '
        Me.Panel2.AllowDrop = True
        Me.Panel2.BackColor = System.Drawing.Color.DimGray
        Me.Panel2.Cursor = System.Windows.Forms.Cursors.SizeNS
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 35)
        Me.Panel2.MinimumSize = New System.Drawing.Size(263, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(662, 5)
        Me.Panel2.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.Panel2, "Resize." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Tamaño.")
        '
        'Panel3
        '
        Me.Panel3.AllowDrop = True
        Me.Panel3.BackColor = System.Drawing.Color.DimGray
        Me.Panel3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.MinimumSize = New System.Drawing.Size(5, 183)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(5, 183)
        Me.Panel3.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.Panel3, "Drag to desired location." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Arrastrar a la localidad deseada.")
        '
        'Panel4
        '
        Me.Panel4.AllowDrop = True
        Me.Panel4.BackColor = System.Drawing.Color.DimGray
        Me.Panel4.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(5, 0)
        Me.Panel4.MinimumSize = New System.Drawing.Size(256, 5)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(657, 5)
        Me.Panel4.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.Panel4, "Drag to desired location." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Arrastrar a la localidad deseada.")
        '
        'WebPreview
        '
        Me.WebPreview.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WebPreview.AutoSize = True
        Me.WebPreview.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.WebPreview.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WebPreview.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WebPreview.ForeColor = System.Drawing.Color.White
        Me.WebPreview.Location = New System.Drawing.Point(280, 6)
        Me.WebPreview.Name = "WebPreview"
        Me.WebPreview.Size = New System.Drawing.Size(144, 17)
        Me.WebPreview.TabIndex = 1596
        Me.WebPreview.Text = "Navigation Timed Preview"
        Me.WebPreview.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.WebPreview, resources.GetString("WebPreview.ToolTip"))
        Me.WebPreview.UseVisualStyleBackColor = True
        '
        'PelneliaPreview
        '
        Me.PelneliaPreview.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PelneliaPreview.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.PelneliaPreview.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PelneliaPreview.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PelneliaPreview.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.PelneliaPreview.Image = My.Resources.Resources.PopOut
        Me.PelneliaPreview.Location = New System.Drawing.Point(245, 7)
        Me.PelneliaPreview.Name = "PelneliaPreview"
        Me.PelneliaPreview.Size = New System.Drawing.Size(16, 16)
        Me.PelneliaPreview.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PelneliaPreview.TabIndex = 1597
        Me.PelneliaPreview.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PelneliaPreview, "Click to Preview the Web Link." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para obtener la Vista " & _
                "Previa" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de la Página del Enlace.")
        '
        'LinkToLookFor
        '
        Me.LinkToLookFor.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LinkToLookFor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LinkToLookFor.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkToLookFor.Location = New System.Drawing.Point(479, 4)
        Me.LinkToLookFor.Name = "LinkToLookFor"
        Me.LinkToLookFor.Size = New System.Drawing.Size(145, 21)
        Me.LinkToLookFor.TabIndex = 1599
        Me.LinkToLookFor.Text = "sample-links.example"
        Me.LinkToLookFor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.LinkToLookFor, "Enter Web Page to View." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entre aquí la Página que desea ver.")
        '
        'DirectAccess
        '
        Me.DirectAccess.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.DirectAccess.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.DirectAccess.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DirectAccess.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DirectAccess.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.DirectAccess.Image = My.Resources.Resources.PopOut
        Me.DirectAccess.Location = New System.Drawing.Point(634, 7)
        Me.DirectAccess.Name = "DirectAccess"
        Me.DirectAccess.Size = New System.Drawing.Size(16, 16)
        Me.DirectAccess.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.DirectAccess.TabIndex = 1600
        Me.DirectAccess.TabStop = False
        Me.ToolTip1.SetToolTip(Me.DirectAccess, "Click to Preview the Web Link." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para obtener la Vista " & _
                "Previa" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de la Página del Enlace.")
        '
        'cmplayer1
        '
        Me.cmplayer1.Enabled = True
        Me.cmplayer1.Location = New System.Drawing.Point(0, 0)
        Me.cmplayer1.Name = "cmplayer1"
        Me.cmplayer1.OcxState = CType(resources.GetObject("cmplayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.cmplayer1.Size = New System.Drawing.Size(0, 0)
        Me.cmplayer1.TabIndex = 1597
        Me.ToolTip1.SetToolTip(Me.cmplayer1, "Selection Video Screen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pantalla de Video de la Selección.")
        Me.cmplayer1.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'CurrentPage
        '
        Me.CurrentPage.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CurrentPage.AutoSize = True
        Me.CurrentPage.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CurrentPage.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentPage.ForeColor = System.Drawing.Color.White
        Me.CurrentPage.Location = New System.Drawing.Point(4, 8)
        Me.CurrentPage.Name = "CurrentPage"
        Me.CurrentPage.Size = New System.Drawing.Size(77, 14)
        Me.CurrentPage.TabIndex = 1595
        Me.CurrentPage.Text = "sample-links.example"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 6
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.97561!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.182927!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.84756!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.402439!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 23.17073!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 3.768137!))
        Me.TableLayoutPanel1.Controls.Add(Me.CurrentPage, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.DirectAccess, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PelneliaPreview, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LinkToLookFor, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.WebPreview, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 3, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(5, 5)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(657, 30)
        Me.TableLayoutPanel1.TabIndex = 1596
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(437, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 13)
        Me.Label1.TabIndex = 1601
        Me.Label1.Text = "www."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(0, 0)
        Me.WebBrowser1.TabIndex = 1598
        Me.WebBrowser1.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Timer5
        '
        Me.Timer5.Interval = 1000
        '
        'CreatePic16
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(667, 40)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.cmplayer1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.CreatePictureBox1)
        Me.Cursor = System.Windows.Forms.Cursors.Cross
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(691, 514)
        Me.Name = "CreatePic16"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "WEB PAGE DISPLAY ADDRESS"
        Me.ToolTip1.SetToolTip(Me, "Pop Out Picture 16." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografía Saltante 16.")
        Me.TransparencyKey = System.Drawing.Color.Black
        CType(Me.CreatePictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PelneliaPreview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DirectAccess, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmplayer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents CreatePictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents CurrentPage As System.Windows.Forms.Label
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents WebPreview As System.Windows.Forms.CheckBox
    Friend WithEvents PelneliaPreview As System.Windows.Forms.PictureBox
    Friend WithEvents DirectAccess As System.Windows.Forms.PictureBox
    Friend WithEvents LinkToLookFor As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmplayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
End Class
