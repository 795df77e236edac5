<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CreatePic13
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CreatePic13))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CreatePictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.WebPage = New System.Windows.Forms.TextBox()
        Me.ToLookFor = New System.Windows.Forms.TextBox()
        Me.GenerateSearch = New System.Windows.Forms.PictureBox()
        Me.cmplayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.CreatePictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GenerateSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmplayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 0
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        '
        'CreatePictureBox1
        '
        Me.CreatePictureBox1.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.CreatePictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CreatePictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CreatePictureBox1.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.CreatePictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.CreatePictureBox1.Name = "CreatePictureBox1"
        Me.CreatePictureBox1.Size = New System.Drawing.Size(1343, 40)
        Me.CreatePictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CreatePictureBox1.TabIndex = 1
        Me.CreatePictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.CreatePictureBox1, "Pop Out Picture 13." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografía Saltante 13.")
        '
        'Panel1
        '
        Me.Panel1.AllowDrop = True
        Me.Panel1.BackColor = System.Drawing.Color.DimGray
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.SizeWE
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(1338, 0)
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
        Me.Panel2.Size = New System.Drawing.Size(1338, 5)
        Me.Panel2.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.Panel2, "Double Pelnelia to Change the Borders Color." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia 2 veces para Cambiar el el Col" & _
                "or del Marco.")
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
        Me.Panel4.Size = New System.Drawing.Size(1333, 5)
        Me.Panel4.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.Panel4, "Drag to desired location." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Arrastrar a la localidad deseada.")
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(0, 0)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(1343, 40)
        Me.AxWindowsMediaPlayer1.TabIndex = 1582
        Me.ToolTip1.SetToolTip(Me.AxWindowsMediaPlayer1, "Video Screen using Picture Frame 13." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pantalla de Video utilizando el Marco " & _
                "de" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "la fotografía 13.")
        Me.AxWindowsMediaPlayer1.Visible = False
        '
        'WebPage
        '
        Me.WebPage.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.WebPage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WebPage.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WebPage.Location = New System.Drawing.Point(230, 4)
        Me.WebPage.Name = "WebPage"
        Me.WebPage.Size = New System.Drawing.Size(392, 23)
        Me.WebPage.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.WebPage, "Enter here the Page you want to Search." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entre aquí la Página que deseas Rebuscar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Examples / Ejemplos : Facebook, Twitter, Etc.")
        '
        'ToLookFor
        '
        Me.ToLookFor.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ToLookFor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToLookFor.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToLookFor.Location = New System.Drawing.Point(807, 4)
        Me.ToLookFor.Name = "ToLookFor"
        Me.ToLookFor.Size = New System.Drawing.Size(465, 23)
        Me.ToLookFor.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.ToLookFor, "Enter here what you want to find." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entre aquí lo que deseas encontrar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Examples / Ejemp" & _
                "los : news, music, videos," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "@SampleArtist, SampleArtist, @Sample" & _
                "Band, Etc.")
        '
        'GenerateSearch
        '
        Me.GenerateSearch.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GenerateSearch.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.GenerateSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GenerateSearch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GenerateSearch.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.GenerateSearch.Image = My.Resources.Resources.PopOut
        Me.GenerateSearch.Location = New System.Drawing.Point(1296, 7)
        Me.GenerateSearch.Name = "GenerateSearch"
        Me.GenerateSearch.Size = New System.Drawing.Size(16, 16)
        Me.GenerateSearch.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.GenerateSearch.TabIndex = 13
        Me.GenerateSearch.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GenerateSearch, "Click to begin the Page Search." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para comenzar la búsqueda en l" & _
                "a Página.")
        '
        'cmplayer1
        '
        Me.cmplayer1.Enabled = True
        Me.cmplayer1.Location = New System.Drawing.Point(0, 0)
        Me.cmplayer1.Name = "cmplayer1"
        Me.cmplayer1.OcxState = CType(resources.GetObject("cmplayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.cmplayer1.Size = New System.Drawing.Size(1, 1)
        Me.cmplayer1.TabIndex = 1595
        Me.ToolTip1.SetToolTip(Me.cmplayer1, "Selection Video Screen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pantalla de Video de la Selección.")
        Me.cmplayer1.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 9
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.34362!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.328186!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 31.35135!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.868624!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.618238!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.423493!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 37.017!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 51.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.WebPage, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ToLookFor, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.GenerateSearch, 8, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(5, 5)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1333, 30)
        Me.TableLayoutPanel1.TabIndex = 1593
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(4, 2)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(123, 26)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Search Pages"
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(162, 2)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 26)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "www."
        '
        'Label5
        '
        Me.Label5.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(629, 2)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(54, 26)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = ".com"
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(699, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 28)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Search For"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(0, 0)
        Me.WebBrowser1.TabIndex = 1594
        Me.WebBrowser1.Visible = False
        '
        'Timer5
        '
        Me.Timer5.Interval = 1000
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.Filter = "All Files |*.*| Bitmap |*.bmp| JPG|*.jpg| JPEG|*.jpeg| GIF|*.gif| PNG|*.png| TIFF|*.tiff" & _
            "| Tif|*.tif| DIB|*.dib"
        '
        'CreatePic13
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1343, 40)
        Me.Controls.Add(Me.cmplayer1)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.CreatePictureBox1)
        Me.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.Cursor = System.Windows.Forms.Cursors.Cross
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "CreatePic13"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "PAGES SEARCHER"
        Me.ToolTip1.SetToolTip(Me, "Web Page Searcher." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Buscador en Página del Internet.")
        Me.TransparencyKey = System.Drawing.Color.Black
        CType(Me.CreatePictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GenerateSearch, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents WebPage As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToLookFor As System.Windows.Forms.TextBox
    Friend WithEvents GenerateSearch As System.Windows.Forms.PictureBox
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents cmplayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
End Class
