<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CreatePic5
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CreatePic5))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CreatePictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.cmplayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.WebBrowser3 = New System.Windows.Forms.WebBrowser()
        Me.GoBack = New System.Windows.Forms.Button()
        Me.GoFoward = New System.Windows.Forms.Button()
        Me.NewsReadertxt = New System.Windows.Forms.TextBox()
        Me.ReadTextInReader = New System.Windows.Forms.Button()
        Me.TextReaderClear = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CurrentWebPageDisp = New System.Windows.Forms.TextBox()
        Me.WebGoFoward = New System.Windows.Forms.Button()
        Me.WebGoBackWard = New System.Windows.Forms.Button()
        Me.WebGoHome = New System.Windows.Forms.Button()
        Me.PelneliaGo = New System.Windows.Forms.Button()
        Me.LoadCategory = New System.Windows.Forms.Button()
        Me.SiteRefreshCat = New System.Windows.Forms.Button()
        Me.HomeCat = New System.Windows.Forms.Button()
        Me.NextCat = New System.Windows.Forms.Button()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.RadioButton14 = New System.Windows.Forms.RadioButton()
        Me.RadioButton15 = New System.Windows.Forms.RadioButton()
        Me.RadioButton16 = New System.Windows.Forms.RadioButton()
        Me.RadioButton17 = New System.Windows.Forms.RadioButton()
        Me.RadioButton18 = New System.Windows.Forms.RadioButton()
        Me.RadioButton19 = New System.Windows.Forms.RadioButton()
        Me.RadioButton20 = New System.Windows.Forms.RadioButton()
        Me.RadioButton21 = New System.Windows.Forms.RadioButton()
        Me.RadioButton22 = New System.Windows.Forms.RadioButton()
        Me.RadioButton23 = New System.Windows.Forms.RadioButton()
        Me.RadioButton24 = New System.Windows.Forms.RadioButton()
        Me.RadioButton25 = New System.Windows.Forms.RadioButton()
        Me.RadioButton26 = New System.Windows.Forms.RadioButton()
        Me.RadioButton27 = New System.Windows.Forms.RadioButton()
        Me.RadioButton28 = New System.Windows.Forms.RadioButton()
        Me.RadioButton29 = New System.Windows.Forms.RadioButton()
        Me.RadioButton30 = New System.Windows.Forms.RadioButton()
        Me.RemoveOnePic = New System.Windows.Forms.Button()
        Me.RemoveAllPics = New System.Windows.Forms.Button()
        Me.PreviousPic = New System.Windows.Forms.Button()
        Me.NextPic = New System.Windows.Forms.Button()
        Me.PictureSlides = New System.Windows.Forms.Label()
        Me.RadioButton31 = New System.Windows.Forms.RadioButton()
        Me.RadioButton32 = New System.Windows.Forms.RadioButton()
        Me.RadioButton33 = New System.Windows.Forms.RadioButton()
        Me.RadioButton34 = New System.Windows.Forms.RadioButton()
        Me.RadioButton35 = New System.Windows.Forms.RadioButton()
        Me.RadioButton36 = New System.Windows.Forms.RadioButton()
        Me.RadioButton37 = New System.Windows.Forms.RadioButton()
        Me.RadioButton38 = New System.Windows.Forms.RadioButton()
        Me.RadioButton39 = New System.Windows.Forms.RadioButton()
        Me.RadioButton40 = New System.Windows.Forms.RadioButton()
        Me.RadioButton41 = New System.Windows.Forms.RadioButton()
        Me.RadioButton42 = New System.Windows.Forms.RadioButton()
        Me.RadioButton43 = New System.Windows.Forms.RadioButton()
        Me.RadioButton44 = New System.Windows.Forms.RadioButton()
        Me.RadioButton45 = New System.Windows.Forms.RadioButton()
        Me.RadioButton46 = New System.Windows.Forms.RadioButton()
        Me.RadioButton47 = New System.Windows.Forms.RadioButton()
        Me.RadioButton48 = New System.Windows.Forms.RadioButton()
        Me.RadioButton49 = New System.Windows.Forms.RadioButton()
        Me.RadioButton50 = New System.Windows.Forms.RadioButton()
        Me.RadioButton51 = New System.Windows.Forms.RadioButton()
        Me.RadioButton52 = New System.Windows.Forms.RadioButton()
        Me.RadioButton53 = New System.Windows.Forms.RadioButton()
        Me.RadioButton54 = New System.Windows.Forms.RadioButton()
        Me.RadioButton55 = New System.Windows.Forms.RadioButton()
        Me.RadioButton56 = New System.Windows.Forms.RadioButton()
        Me.RadioButton57 = New System.Windows.Forms.RadioButton()
        Me.RadioButton58 = New System.Windows.Forms.RadioButton()
        Me.RadioButton59 = New System.Windows.Forms.RadioButton()
        Me.RadioButton60 = New System.Windows.Forms.RadioButton()
        Me.RadioButton61 = New System.Windows.Forms.RadioButton()
        Me.RadioButton62 = New System.Windows.Forms.RadioButton()
        Me.RadioButton63 = New System.Windows.Forms.RadioButton()
        Me.RadioButton64 = New System.Windows.Forms.RadioButton()
        Me.RadioButton65 = New System.Windows.Forms.RadioButton()
        Me.RadioButton66 = New System.Windows.Forms.RadioButton()
        Me.RadioButton67 = New System.Windows.Forms.RadioButton()
        Me.RadioButton68 = New System.Windows.Forms.RadioButton()
        Me.RadioButton69 = New System.Windows.Forms.RadioButton()
        Me.RadioButton70 = New System.Windows.Forms.RadioButton()
        Me.RadioButton71 = New System.Windows.Forms.RadioButton()
        Me.RadioButton72 = New System.Windows.Forms.RadioButton()
        Me.RadioButton73 = New System.Windows.Forms.RadioButton()
        Me.RadioButton74 = New System.Windows.Forms.RadioButton()
        Me.RadioButton75 = New System.Windows.Forms.RadioButton()
        Me.RadioButton76 = New System.Windows.Forms.RadioButton()
        Me.RadioButton77 = New System.Windows.Forms.RadioButton()
        Me.RadioButton78 = New System.Windows.Forms.RadioButton()
        Me.RadioButton79 = New System.Windows.Forms.RadioButton()
        Me.RadioButton80 = New System.Windows.Forms.RadioButton()
        Me.RadioButton81 = New System.Windows.Forms.RadioButton()
        Me.RadioButton82 = New System.Windows.Forms.RadioButton()
        Me.RadioButton83 = New System.Windows.Forms.RadioButton()
        Me.RadioButton84 = New System.Windows.Forms.RadioButton()
        Me.RadioButton85 = New System.Windows.Forms.RadioButton()
        Me.RadioButton86 = New System.Windows.Forms.RadioButton()
        Me.RadioButton87 = New System.Windows.Forms.RadioButton()
        Me.RadioButton88 = New System.Windows.Forms.RadioButton()
        Me.RadioButton89 = New System.Windows.Forms.RadioButton()
        Me.RadioButton90 = New System.Windows.Forms.RadioButton()
        Me.RadioButton91 = New System.Windows.Forms.RadioButton()
        Me.RadioButton92 = New System.Windows.Forms.RadioButton()
        Me.RadioButton93 = New System.Windows.Forms.RadioButton()
        Me.RadioButton94 = New System.Windows.Forms.RadioButton()
        Me.RadioButton95 = New System.Windows.Forms.RadioButton()
        Me.RadioButton96 = New System.Windows.Forms.RadioButton()
        Me.RadioButton97 = New System.Windows.Forms.RadioButton()
        Me.RadioButton98 = New System.Windows.Forms.RadioButton()
        Me.RadioButton99 = New System.Windows.Forms.RadioButton()
        Me.RadioButton100 = New System.Windows.Forms.RadioButton()
        Me.RadioButton101 = New System.Windows.Forms.RadioButton()
        Me.RadioButton102 = New System.Windows.Forms.RadioButton()
        Me.RadioButton103 = New System.Windows.Forms.RadioButton()
        Me.RadioButton104 = New System.Windows.Forms.RadioButton()
        Me.RadioButton105 = New System.Windows.Forms.RadioButton()
        Me.RadioButton106 = New System.Windows.Forms.RadioButton()
        Me.RadioButton107 = New System.Windows.Forms.RadioButton()
        Me.RadioButton108 = New System.Windows.Forms.RadioButton()
        Me.RadioButton109 = New System.Windows.Forms.RadioButton()
        Me.RadioButton110 = New System.Windows.Forms.RadioButton()
        Me.RadioButton111 = New System.Windows.Forms.RadioButton()
        Me.RadioButton112 = New System.Windows.Forms.RadioButton()
        Me.RadioButton113 = New System.Windows.Forms.RadioButton()
        Me.RadioButton114 = New System.Windows.Forms.RadioButton()
        Me.RadioButton115 = New System.Windows.Forms.RadioButton()
        Me.RadioButton116 = New System.Windows.Forms.RadioButton()
        Me.RadioButton117 = New System.Windows.Forms.RadioButton()
        Me.RadioButton118 = New System.Windows.Forms.RadioButton()
        Me.RadioButton119 = New System.Windows.Forms.RadioButton()
        Me.RadioButton120 = New System.Windows.Forms.RadioButton()
        Me.LoadCategory2 = New System.Windows.Forms.Button()
        Me.SiteRefreshCat2 = New System.Windows.Forms.Button()
        Me.PreviousCat = New System.Windows.Forms.Button()
        Me.NextCat2 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.PreviousCat2 = New System.Windows.Forms.Button()
        Me.NextCat3 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PreviousCat3 = New System.Windows.Forms.Button()
        Me.NextCat4 = New System.Windows.Forms.Button()
        Me.OpenTools = New System.Windows.Forms.Button()
        Me.PdfFileOpen = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.pdfCurrentfile = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.AxAcroPDF1 = New AxAcroPDFLib.AxAcroPDF()
        Me.PelneliaFileExplorer = New System.Windows.Forms.TableLayoutPanel()
        Me.FileExlporerTxt = New System.Windows.Forms.TextBox()
        Me.SpeechModule = New System.Windows.Forms.TableLayoutPanel()
        Me.WebPreviewDisplay = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.CategorySelection = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.CategoryLbl = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.MyPicturesDisplay = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel15 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel17 = New System.Windows.Forms.TableLayoutPanel()
        Me.CategorySelection2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CategorySelection3 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel12 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel13 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CategorySelection4 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel14 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel16 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PDFdocumentViewer = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel18 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel19 = New System.Windows.Forms.TableLayoutPanel()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.CreatePictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmplayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxAcroPDF1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PelneliaFileExplorer.SuspendLayout()
        Me.SpeechModule.SuspendLayout()
        Me.WebPreviewDisplay.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.CategorySelection.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.MyPicturesDisplay.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        Me.TableLayoutPanel15.SuspendLayout()
        Me.TableLayoutPanel17.SuspendLayout()
        Me.CategorySelection2.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        Me.CategorySelection3.SuspendLayout()
        Me.TableLayoutPanel12.SuspendLayout()
        Me.TableLayoutPanel13.SuspendLayout()
        Me.CategorySelection4.SuspendLayout()
        Me.TableLayoutPanel14.SuspendLayout()
        Me.TableLayoutPanel16.SuspendLayout()
        Me.PDFdocumentViewer.SuspendLayout()
        Me.TableLayoutPanel18.SuspendLayout()
        Me.TableLayoutPanel19.SuspendLayout()
        Me.SuspendLayout()
        '
        'CreatePictureBox1
        '
        Me.CreatePictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CreatePictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CreatePictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CreatePictureBox1.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.CreatePictureBox1.InitialImage = Nothing
        Me.CreatePictureBox1.Location = New System.Drawing.Point(30, 36)
        Me.CreatePictureBox1.Name = "CreatePictureBox1"
        Me.CreatePictureBox1.Size = New System.Drawing.Size(239, 259)
        Me.CreatePictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CreatePictureBox1.TabIndex = 1
        Me.CreatePictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.CreatePictureBox1, "Drag and Drop a Picture here." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Arrastre y Coloque una Fotografía aquí." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "")
        '
        'Panel3
        '
        Me.Panel3.AllowDrop = True
        Me.Panel3.BackColor = System.Drawing.Color.DimGray
        Me.Panel3.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.MinimumSize = New System.Drawing.Size(5, 183)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(5, 482)
        Me.Panel3.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.Panel3, resources.GetString("Panel3.ToolTip"))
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
        Me.ToolTip1.SetToolTip(Me.Panel4, resources.GetString("Panel4.ToolTip"))
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(58, 54)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(540, 418)
        Me.WebBrowser1.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.WebBrowser1, "Web Page Navigator." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Navegador de Páginas del Internet." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'cmplayer1
        '
        Me.cmplayer1.Enabled = True
        Me.cmplayer1.Location = New System.Drawing.Point(5, 5)
        Me.cmplayer1.Name = "cmplayer1"
        Me.cmplayer1.OcxState = CType(resources.GetObject("cmplayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.cmplayer1.Size = New System.Drawing.Size(100, 100)
        Me.cmplayer1.TabIndex = 1249
        Me.ToolTip1.SetToolTip(Me.cmplayer1, "Selection Video Screen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pantalla de Video de la Selección.")
        Me.cmplayer1.Visible = False
        '
        'WebBrowser3
        '
        Me.WebBrowser3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser3.Location = New System.Drawing.Point(14, 16)
        Me.WebBrowser3.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser3.Name = "WebBrowser3"
        Me.WebBrowser3.ScriptErrorsSuppressed = True
        Me.WebBrowser3.Size = New System.Drawing.Size(71, 79)
        Me.WebBrowser3.TabIndex = 1250
        Me.ToolTip1.SetToolTip(Me.WebBrowser3, "FILE EXPLORER")
        Me.WebBrowser3.Url = New System.Uri("c:\", System.UriKind.Absolute)
        '
        'GoBack
        '
        Me.GoBack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GoBack.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GoBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GoBack.Image = My.Resources.Resources.arrow_left2
        Me.GoBack.Location = New System.Drawing.Point(5, 5)
        Me.GoBack.Name = "GoBack"
        Me.GoBack.Size = New System.Drawing.Size(1, 3)
        Me.GoBack.TabIndex = 26
        Me.ToolTip1.SetToolTip(Me.GoBack, "Go Back." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ir hacia Atrás." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.GoBack.UseVisualStyleBackColor = True
        '
        'GoFoward
        '
        Me.GoFoward.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GoFoward.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GoFoward.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GoFoward.Image = My.Resources.Resources.arrow_right2
        Me.GoFoward.Location = New System.Drawing.Point(93, 5)
        Me.GoFoward.Name = "GoFoward"
        Me.GoFoward.Size = New System.Drawing.Size(2, 3)
        Me.GoFoward.TabIndex = 27
        Me.ToolTip1.SetToolTip(Me.GoFoward, "Go Foward." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ir hacia el Frente.")
        Me.GoFoward.UseVisualStyleBackColor = True
        '
        'NewsReadertxt
        '
        Me.NewsReadertxt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NewsReadertxt.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewsReadertxt.Location = New System.Drawing.Point(14, 16)
        Me.NewsReadertxt.Multiline = True
        Me.NewsReadertxt.Name = "NewsReadertxt"
        Me.NewsReadertxt.Size = New System.Drawing.Size(71, 79)
        Me.NewsReadertxt.TabIndex = 29
        Me.ToolTip1.SetToolTip(Me.NewsReadertxt, "Enter Text to Read here." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar el Texto a Leer Aquí.")
        '
        'ReadTextInReader
        '
        Me.ReadTextInReader.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ReadTextInReader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReadTextInReader.FlatAppearance.BorderSize = 0
        Me.ReadTextInReader.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ReadTextInReader.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ReadTextInReader.Image = My.Resources.Resources.startwithoutdebugging_6556
        Me.ReadTextInReader.Location = New System.Drawing.Point(5, 5)
        Me.ReadTextInReader.Name = "ReadTextInReader"
        Me.ReadTextInReader.Size = New System.Drawing.Size(1, 3)
        Me.ReadTextInReader.TabIndex = 1699
        Me.ToolTip1.SetToolTip(Me.ReadTextInReader, "Pelnelia to Read." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Leer.")
        Me.ReadTextInReader.UseVisualStyleBackColor = True
        '
        'TextReaderClear
        '
        Me.TextReaderClear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextReaderClear.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextReaderClear.FlatAppearance.BorderSize = 0
        Me.TextReaderClear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextReaderClear.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TextReaderClear.Image = My.Resources.Resources.delete
        Me.TextReaderClear.Location = New System.Drawing.Point(93, 5)
        Me.TextReaderClear.Name = "TextReaderClear"
        Me.TextReaderClear.Size = New System.Drawing.Size(2, 3)
        Me.TextReaderClear.TabIndex = 1710
        Me.ToolTip1.SetToolTip(Me.TextReaderClear, "Pelnelia to Erase Reader Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Borrar el Texto del Lector.")
        Me.TextReaderClear.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(14, 2)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 9)
        Me.Label3.TabIndex = 1711
        Me.Label3.Text = "Voice Reader [English]"
        Me.ToolTip1.SetToolTip(Me.Label3, "www.")
        '
        'CurrentWebPageDisp
        '
        Me.CurrentWebPageDisp.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CurrentWebPageDisp.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurrentWebPageDisp.ForeColor = System.Drawing.Color.Maroon
        Me.CurrentWebPageDisp.Location = New System.Drawing.Point(58, 9)
        Me.CurrentWebPageDisp.Name = "CurrentWebPageDisp"
        Me.CurrentWebPageDisp.Size = New System.Drawing.Size(540, 33)
        Me.CurrentWebPageDisp.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.CurrentWebPageDisp, "Web Url." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Dirección del Internet.")
        '
        'WebGoFoward
        '
        Me.WebGoFoward.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WebGoFoward.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebGoFoward.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WebGoFoward.Image = My.Resources.Resources.arrow_right2
        Me.WebGoFoward.Location = New System.Drawing.Point(3, 3)
        Me.WebGoFoward.Name = "WebGoFoward"
        Me.WebGoFoward.Size = New System.Drawing.Size(40, 412)
        Me.WebGoFoward.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.WebGoFoward, "Pelnelia to Compact the View Browsers Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Compactar la Vista del" & _
        " Tamaño del Navegador." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.WebGoFoward.UseVisualStyleBackColor = True
        '
        'WebGoBackWard
        '
        Me.WebGoBackWard.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WebGoBackWard.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebGoBackWard.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WebGoBackWard.Image = My.Resources.Resources.arrow_left2
        Me.WebGoBackWard.Location = New System.Drawing.Point(3, 3)
        Me.WebGoBackWard.Name = "WebGoBackWard"
        Me.WebGoBackWard.Size = New System.Drawing.Size(39, 412)
        Me.WebGoBackWard.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.WebGoBackWard, "Pelnelia to Compact the View Browsers Size." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Compactar la Vista del" & _
        " Tamaño del Navegador." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.WebGoBackWard.UseVisualStyleBackColor = True
        '
        'WebGoHome
        '
        Me.WebGoHome.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WebGoHome.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebGoHome.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WebGoHome.Image = My.Resources.Resources.Home
        Me.WebGoHome.Location = New System.Drawing.Point(5, 5)
        Me.WebGoHome.Name = "WebGoHome"
        Me.WebGoHome.Size = New System.Drawing.Size(45, 41)
        Me.WebGoHome.TabIndex = 1254
        Me.ToolTip1.SetToolTip(Me.WebGoHome, "Go to Home Page." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ir a la Página Inicio de Navegación.")
        Me.WebGoHome.UseVisualStyleBackColor = True
        '
        'PelneliaGo
        '
        Me.PelneliaGo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PelneliaGo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PelneliaGo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PelneliaGo.Image = My.Resources.Resources.find2
        Me.PelneliaGo.Location = New System.Drawing.Point(606, 5)
        Me.PelneliaGo.Name = "PelneliaGo"
        Me.PelneliaGo.Size = New System.Drawing.Size(46, 41)
        Me.PelneliaGo.TabIndex = 1255
        Me.ToolTip1.SetToolTip(Me.PelneliaGo, "Access the Current Url using an External Web Browser." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Accesar esta Direcc" & _
        "ión usando un Navegador Externo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.PelneliaGo.UseVisualStyleBackColor = True
        '
        'LoadCategory
        '
        Me.LoadCategory.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LoadCategory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LoadCategory.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LoadCategory.Image = My.Resources.Resources.Hat_and_Magic_Wand
        Me.LoadCategory.Location = New System.Drawing.Point(230, 5)
        Me.LoadCategory.Name = "LoadCategory"
        Me.LoadCategory.Size = New System.Drawing.Size(14, 12)
        Me.LoadCategory.TabIndex = 1255
        Me.ToolTip1.SetToolTip(Me.LoadCategory, "Pelnelia to Load the Links." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Cargar los Enlaces." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.LoadCategory.UseVisualStyleBackColor = True
        '
        'SiteRefreshCat
        '
        Me.SiteRefreshCat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SiteRefreshCat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SiteRefreshCat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SiteRefreshCat.Image = My.Resources.Resources.Home
        Me.SiteRefreshCat.Location = New System.Drawing.Point(5, 5)
        Me.SiteRefreshCat.Name = "SiteRefreshCat"
        Me.SiteRefreshCat.Size = New System.Drawing.Size(12, 12)
        Me.SiteRefreshCat.TabIndex = 1254
        Me.ToolTip1.SetToolTip(Me.SiteRefreshCat, "Pelnelia to Go to Categories Home Page and Refresh the Links." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para ir a" & _
        " la Página del Principio de Categorías" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "y Actualización de los Enl" & _
        "aces.")
        Me.SiteRefreshCat.UseVisualStyleBackColor = True
        '
        'HomeCat
        '
        Me.HomeCat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HomeCat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HomeCat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HomeCat.Image = My.Resources.Resources.arrow_left2
        Me.HomeCat.Location = New System.Drawing.Point(3, 3)
        Me.HomeCat.Name = "HomeCat"
        Me.HomeCat.Size = New System.Drawing.Size(6, 153)
        Me.HomeCat.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.HomeCat, "Pelnelia to go to Previous Categories Page." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para ir a la Página Anterior " & _
        "de Categorías.")
        Me.HomeCat.UseVisualStyleBackColor = True
        '
        'NextCat
        '
        Me.NextCat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NextCat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NextCat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NextCat.Image = My.Resources.Resources.arrow_right2
        Me.NextCat.Location = New System.Drawing.Point(3, 3)
        Me.NextCat.Name = "NextCat"
        Me.NextCat.Size = New System.Drawing.Size(8, 153)
        Me.NextCat.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.NextCat, "Pelnelia to Change Categories Page." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Cambiar la Página de Cate" & _
        "gorías.")
        Me.NextCat.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.ForeColor = System.Drawing.Color.White
        Me.RadioButton1.Location = New System.Drawing.Point(26, 4)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton1, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.ForeColor = System.Drawing.Color.White
        Me.RadioButton2.Location = New System.Drawing.Point(26, 19)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton2, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.ForeColor = System.Drawing.Color.White
        Me.RadioButton3.Location = New System.Drawing.Point(26, 34)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton3, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton4.ForeColor = System.Drawing.Color.White
        Me.RadioButton4.Location = New System.Drawing.Point(26, 49)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton4.TabIndex = 3
        Me.RadioButton4.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton4, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton5.ForeColor = System.Drawing.Color.White
        Me.RadioButton5.Location = New System.Drawing.Point(26, 64)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton5.TabIndex = 4
        Me.RadioButton5.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton5, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton6.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton6.ForeColor = System.Drawing.Color.White
        Me.RadioButton6.Location = New System.Drawing.Point(26, 79)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton6.TabIndex = 5
        Me.RadioButton6.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton6, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton7.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton7.ForeColor = System.Drawing.Color.White
        Me.RadioButton7.Location = New System.Drawing.Point(26, 94)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton7.TabIndex = 6
        Me.RadioButton7.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton7, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton8.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton8.ForeColor = System.Drawing.Color.White
        Me.RadioButton8.Location = New System.Drawing.Point(26, 109)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton8.TabIndex = 7
        Me.RadioButton8.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton8, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        Me.RadioButton9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton9.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton9.ForeColor = System.Drawing.Color.White
        Me.RadioButton9.Location = New System.Drawing.Point(26, 124)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton9.TabIndex = 8
        Me.RadioButton9.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton9, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton10.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton10.ForeColor = System.Drawing.Color.White
        Me.RadioButton10.Location = New System.Drawing.Point(26, 141)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton10.TabIndex = 9
        Me.RadioButton10.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton10, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'RadioButton11
        '
        Me.RadioButton11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton11.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton11.ForeColor = System.Drawing.Color.White
        Me.RadioButton11.Location = New System.Drawing.Point(91, 4)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton11.TabIndex = 10
        Me.RadioButton11.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton11, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'RadioButton12
        '
        Me.RadioButton12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton12.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton12.ForeColor = System.Drawing.Color.White
        Me.RadioButton12.Location = New System.Drawing.Point(91, 19)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton12.TabIndex = 11
        Me.RadioButton12.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton12, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'RadioButton13
        '
        Me.RadioButton13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton13.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton13.ForeColor = System.Drawing.Color.White
        Me.RadioButton13.Location = New System.Drawing.Point(91, 34)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton13.TabIndex = 12
        Me.RadioButton13.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton13, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'RadioButton14
        '
        Me.RadioButton14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton14.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton14.ForeColor = System.Drawing.Color.White
        Me.RadioButton14.Location = New System.Drawing.Point(91, 49)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton14.TabIndex = 13
        Me.RadioButton14.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton14, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'RadioButton15
        '
        Me.RadioButton15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton15.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton15.ForeColor = System.Drawing.Color.White
        Me.RadioButton15.Location = New System.Drawing.Point(91, 64)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton15.TabIndex = 14
        Me.RadioButton15.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton15, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton15.UseVisualStyleBackColor = True
        '
        'RadioButton16
        '
        Me.RadioButton16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton16.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton16.ForeColor = System.Drawing.Color.White
        Me.RadioButton16.Location = New System.Drawing.Point(91, 79)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton16.TabIndex = 15
        Me.RadioButton16.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton16, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton16.UseVisualStyleBackColor = True
        '
        'RadioButton17
        '
        Me.RadioButton17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton17.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton17.ForeColor = System.Drawing.Color.White
        Me.RadioButton17.Location = New System.Drawing.Point(91, 94)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton17.TabIndex = 16
        Me.RadioButton17.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton17, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton17.UseVisualStyleBackColor = True
        '
        'RadioButton18
        '
        Me.RadioButton18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton18.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton18.ForeColor = System.Drawing.Color.White
        Me.RadioButton18.Location = New System.Drawing.Point(91, 109)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton18.TabIndex = 17
        Me.RadioButton18.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton18, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton18.UseVisualStyleBackColor = True
        '
        'RadioButton19
        '
        Me.RadioButton19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton19.AutoSize = True
        Me.RadioButton19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton19.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton19.ForeColor = System.Drawing.Color.White
        Me.RadioButton19.Location = New System.Drawing.Point(91, 124)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton19.TabIndex = 18
        Me.RadioButton19.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton19, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton19.UseVisualStyleBackColor = True
        '
        'RadioButton20
        '
        Me.RadioButton20.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton20.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton20.ForeColor = System.Drawing.Color.White
        Me.RadioButton20.Location = New System.Drawing.Point(91, 141)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(13, 12)
        Me.RadioButton20.TabIndex = 19
        Me.RadioButton20.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton20, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton20.UseVisualStyleBackColor = True
        '
        'RadioButton21
        '
        Me.RadioButton21.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton21.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton21.ForeColor = System.Drawing.Color.White
        Me.RadioButton21.Location = New System.Drawing.Point(157, 4)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton21.TabIndex = 20
        Me.RadioButton21.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton21, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton21.UseVisualStyleBackColor = True
        '
        'RadioButton22
        '
        Me.RadioButton22.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton22.AutoSize = True
        Me.RadioButton22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton22.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton22.ForeColor = System.Drawing.Color.White
        Me.RadioButton22.Location = New System.Drawing.Point(157, 19)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton22.TabIndex = 21
        Me.RadioButton22.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton22, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton22.UseVisualStyleBackColor = True
        '
        'RadioButton23
        '
        Me.RadioButton23.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton23.AutoSize = True
        Me.RadioButton23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton23.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton23.ForeColor = System.Drawing.Color.White
        Me.RadioButton23.Location = New System.Drawing.Point(157, 34)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton23.TabIndex = 22
        Me.RadioButton23.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton23, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton23.UseVisualStyleBackColor = True
        '
        'RadioButton24
        '
        Me.RadioButton24.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton24.AutoSize = True
        Me.RadioButton24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton24.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton24.ForeColor = System.Drawing.Color.White
        Me.RadioButton24.Location = New System.Drawing.Point(157, 49)
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton24.TabIndex = 23
        Me.RadioButton24.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton24, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton24.UseVisualStyleBackColor = True
        '
        'RadioButton25
        '
        Me.RadioButton25.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton25.AutoSize = True
        Me.RadioButton25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton25.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton25.ForeColor = System.Drawing.Color.White
        Me.RadioButton25.Location = New System.Drawing.Point(157, 64)
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton25.TabIndex = 24
        Me.RadioButton25.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton25, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton25.UseVisualStyleBackColor = True
        '
        'RadioButton26
        '
        Me.RadioButton26.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton26.AutoSize = True
        Me.RadioButton26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton26.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton26.ForeColor = System.Drawing.Color.White
        Me.RadioButton26.Location = New System.Drawing.Point(157, 79)
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton26.TabIndex = 25
        Me.RadioButton26.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton26, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton26.UseVisualStyleBackColor = True
        '
        'RadioButton27
        '
        Me.RadioButton27.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton27.AutoSize = True
        Me.RadioButton27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton27.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton27.ForeColor = System.Drawing.Color.White
        Me.RadioButton27.Location = New System.Drawing.Point(157, 94)
        Me.RadioButton27.Name = "RadioButton27"
        Me.RadioButton27.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton27.TabIndex = 26
        Me.RadioButton27.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton27, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton27.UseVisualStyleBackColor = True
        '
        'RadioButton28
        '
        Me.RadioButton28.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RadioButton28.AutoSize = True
        Me.RadioButton28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton28.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton28.ForeColor = System.Drawing.Color.White
        Me.RadioButton28.Location = New System.Drawing.Point(157, 109)
        Me.RadioButton28.Name = "RadioButton28"
        Me.RadioButton28.Size = New System.Drawing.Size(13, 8)
        Me.RadioButton28.TabIndex = 27
        Me.RadioButton28.TabStop = True
        Me.ToolTip1.SetToolTip(Me.RadioButton28, "Pelnelia to Choose this Option." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Escoger esta Opción.")
        Me.RadioButton28.UseVisualStyleBackColor = True
        '
        'RadioButton29
        '
        Me.RadioButton29.Anchor = System.Windows.Forms.AnchorStyles.None
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
End Class
