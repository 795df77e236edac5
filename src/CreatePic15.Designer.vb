<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CreatePic15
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CreatePic15))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CreatePictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.LinksStart = New System.Windows.Forms.PictureBox()
        Me.LinksPause = New System.Windows.Forms.PictureBox()
        Me.PicsStopMov = New System.Windows.Forms.PictureBox()
        Me.PicsStartMov = New System.Windows.Forms.PictureBox()
        Me.HideThePlayList = New System.Windows.Forms.PictureBox()
        Me.ViewThePlayList = New System.Windows.Forms.PictureBox()
        Me.HidePlayer = New System.Windows.Forms.PictureBox()
        Me.ViewPlayer = New System.Windows.Forms.PictureBox()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.cmplayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.CreatePictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinksStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LinksPause, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicsStopMov, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicsStartMov, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HideThePlayList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewThePlayList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HidePlayer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewPlayer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.CreatePictureBox1.Size = New System.Drawing.Size(669, 40)
        Me.CreatePictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CreatePictureBox1.TabIndex = 1
        Me.CreatePictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.CreatePictureBox1, "Pop Out Picture 15." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografía Saltante 15.")
        '
        'Panel1
        '
        Me.Panel1.AllowDrop = True
        Me.Panel1.BackColor = System.Drawing.Color.DimGray
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.SizeWE
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(664, 0)
        Me.Panel1.MinimumSize = New System.Drawing.Size(5, 190)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(5, 190)
        Me.Panel1.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.Panel1, "Resize." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Tamaño." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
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
        Me.Panel2.Size = New System.Drawing.Size(664, 5)
        Me.Panel2.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.Panel2, "Resize." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cambiar el Tamaño." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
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
        Me.Panel4.Size = New System.Drawing.Size(659, 5)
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
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(669, 40)
        Me.AxWindowsMediaPlayer1.TabIndex = 1590
        Me.ToolTip1.SetToolTip(Me.AxWindowsMediaPlayer1, "Pop Out Picture 15." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fotografía Saltante 15.")
        Me.AxWindowsMediaPlayer1.Visible = False
        '
        'LinksStart
        '
        Me.LinksStart.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LinksStart.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.LinksStart.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LinksStart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinksStart.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.LinksStart.Image = My.Resources.Resources.Link_5762
        Me.LinksStart.Location = New System.Drawing.Point(90, 7)
        Me.LinksStart.Name = "LinksStart"
        Me.LinksStart.Size = New System.Drawing.Size(16, 16)
        Me.LinksStart.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LinksStart.TabIndex = 2
        Me.LinksStart.TabStop = False
        Me.ToolTip1.SetToolTip(Me.LinksStart, "Start Links movement." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Comenzar el movimiento de los Enlaces.")
        '
        'LinksPause
        '
        Me.LinksPause.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LinksPause.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.LinksPause.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LinksPause.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinksPause.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.LinksPause.Image = My.Resources.Resources.Symbols_Pause_16xLG
        Me.LinksPause.Location = New System.Drawing.Point(66, 7)
        Me.LinksPause.Name = "LinksPause"
        Me.LinksPause.Size = New System.Drawing.Size(16, 16)
        Me.LinksPause.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.LinksPause.TabIndex = 3
        Me.LinksPause.TabStop = False
        Me.ToolTip1.SetToolTip(Me.LinksPause, "Pause Links movement." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pausar el movimiento de los Enlac" & _
                "es.")
        '
        'PicsStopMov
        '
        Me.PicsStopMov.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicsStopMov.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.PicsStopMov.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicsStopMov.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicsStopMov.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.PicsStopMov.Image = My.Resources.Resources.Breakall_6323
        Me.PicsStopMov.Location = New System.Drawing.Point(209, 7)
        Me.PicsStopMov.Name = "PicsStopMov"
        Me.PicsStopMov.Size = New System.Drawing.Size(16, 16)
        Me.PicsStopMov.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicsStopMov.TabIndex = 5
        Me.PicsStopMov.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicsStopMov, "Pause Pictures Change." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pausar el cambio de las Fotografías." &
                "")
        '
        'PicsStartMov
        '
        Me.PicsStartMov.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicsStartMov.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.PicsStartMov.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicsStartMov.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicsStartMov.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.PicsStartMov.Image = My.Resources.Resources.startwithoutdebugging_6556
        Me.PicsStartMov.Location = New System.Drawing.Point(239, 7)
        Me.PicsStartMov.Name = "PicsStartMov"
        Me.PicsStartMov.Size = New System.Drawing.Size(16, 16)
        Me.PicsStartMov.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicsStartMov.TabIndex = 6
        Me.PicsStartMov.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicsStartMov, "Activate the Pictures Slide changer." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar el cambiador de las F" & _
                "otografías.")
        Me.PicsStartMov.Visible = False
        '
        'HideThePlayList
        '
        Me.HideThePlayList.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HideThePlayList.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.HideThePlayList.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HideThePlayList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HideThePlayList.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.HideThePlayList.Image = My.Resources.Resources.HideMember_6755
        Me.HideThePlayList.Location = New System.Drawing.Point(381, 7)
        Me.HideThePlayList.Name = "HideThePlayList"
        Me.HideThePlayList.Size = New System.Drawing.Size(16, 16)
        Me.HideThePlayList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.HideThePlayList.TabIndex = 8
        Me.HideThePlayList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.HideThePlayList, "Hide the Pelnelia Media Player and Playlist." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar el Reproductor Pelnelia y el List" & _
                "ado de Selecciones.")
        '
        'ViewThePlayList
        '
        Me.ViewThePlayList.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ViewThePlayList.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.ViewThePlayList.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ViewThePlayList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ViewThePlayList.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.ViewThePlayList.Image = My.Resources.Resources.list_16xMD
        Me.ViewThePlayList.Location = New System.Drawing.Point(407, 7)
        Me.ViewThePlayList.Name = "ViewThePlayList"
        Me.ViewThePlayList.Size = New System.Drawing.Size(16, 16)
        Me.ViewThePlayList.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ViewThePlayList.TabIndex = 9
        Me.ViewThePlayList.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ViewThePlayList, "View the Pelnelia Media Player and Playlist." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar el Reproductor Pelnelia y el" & _
                " Listado de Selecciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'HidePlayer
        '
        Me.HidePlayer.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.HidePlayer.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.HidePlayer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HidePlayer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HidePlayer.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.HidePlayer.Image = My.Resources.Resources.GlyphLeft
        Me.HidePlayer.Location = New System.Drawing.Point(497, 7)
        Me.HidePlayer.Name = "HidePlayer"
        Me.HidePlayer.Size = New System.Drawing.Size(16, 16)
        Me.HidePlayer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.HidePlayer.TabIndex = 11
        Me.HidePlayer.TabStop = False
        Me.ToolTip1.SetToolTip(Me.HidePlayer, "Click to Expand the Main Display Options and Web Display Screen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Expandir la Pa" &
                "ntalla de las Opciones Principales y de Navegación.")
        '
        'ViewPlayer
        '
        Me.ViewPlayer.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ViewPlayer.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.ViewPlayer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ViewPlayer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ViewPlayer.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.ViewPlayer.Image = My.Resources.Resources.GlyphRight
        Me.ViewPlayer.Location = New System.Drawing.Point(522, 7)
        Me.ViewPlayer.Name = "ViewPlayer"
        Me.ViewPlayer.Size = New System.Drawing.Size(16, 16)
        Me.ViewPlayer.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ViewPlayer.TabIndex = 12
        Me.ViewPlayer.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ViewPlayer, "Reset the Main Display Options and Web Display Screen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Resetear la Pantalla de l" & _
                "as Opciones Principales y de Navegación." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'TrackBar1
        '
        Me.TrackBar1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TrackBar1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TrackBar1.Location = New System.Drawing.Point(548, 4)
        Me.TrackBar1.Maximum = 100
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(104, 22)
        Me.TrackBar1.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.TrackBar1, "Player Volume." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Volumen del Reproductor." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.TrackBar1.Value = 100
        '
        'cmplayer1
        '
        Me.cmplayer1.Enabled = True
        Me.cmplayer1.Location = New System.Drawing.Point(0, 0)
        Me.cmplayer1.Name = "cmplayer1"
        Me.cmplayer1.OcxState = CType(resources.GetObject("cmplayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.cmplayer1.Size = New System.Drawing.Size(0, 0)
        Me.cmplayer1.TabIndex = 1593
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
        Me.TableLayoutPanel1.ColumnCount = 16
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.873646!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.873646!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 4.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.101755!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 6.098705!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.8281978!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 21.83729!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 5.311776!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.918311!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 0.815776!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.39414!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.762247!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.960675!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 22.22383!))
        Me.TableLayoutPanel1.Controls.Add(Me.LinksPause, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LinksStart, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PicsStopMov, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PicsStartMov, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 8, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.HideThePlayList, 9, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ViewThePlayList, 10, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 12, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.HidePlayer, 13, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ViewPlayer, 14, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TrackBar1, 15, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(5, 5)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(659, 30)
        Me.TableLayoutPanel1.TabIndex = 1591
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(4, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 26)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Links"
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(119, 2)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 26)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Pictures"
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(271, 2)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(101, 26)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Pelnelia Media"
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(436, 2)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 26)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "View"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(0, 0)
        Me.WebBrowser1.TabIndex = 1592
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
        'CreatePic15
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(669, 40)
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
        Me.Location = New System.Drawing.Point(15, 514)
        Me.Name = "CreatePic15"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "OPTIONS MENU I"
        Me.ToolTip1.SetToolTip(Me, "Options Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Menú de Opciones." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Lornerix V" & _
                "ersion 2.0.1.")
        Me.TransparencyKey = System.Drawing.Color.Black
        CType(Me.CreatePictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinksStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LinksPause, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicsStopMov, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicsStartMov, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HideThePlayList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewThePlayList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HidePlayer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewPlayer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LinksPause As System.Windows.Forms.PictureBox
    Friend WithEvents LinksStart As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PicsStopMov As System.Windows.Forms.PictureBox
    Friend WithEvents PicsStartMov As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents HideThePlayList As System.Windows.Forms.PictureBox
    Friend WithEvents ViewThePlayList As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents HidePlayer As System.Windows.Forms.PictureBox
    Friend WithEvents ViewPlayer As System.Windows.Forms.PictureBox
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents cmplayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
End Class
