Partial Class Scan
    Inherits System.Windows.Forms.Form 'inherits from system.Windows.form class

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Scan))
        Me.ScanBtn = New System.Windows.Forms.Button
        Me.ScanClose = New System.Windows.Forms.Button
        Me.StopScanBtn = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MesgFont = New System.Windows.Forms.Button
        Me.MesgColor = New System.Windows.Forms.Button
        Me.ScanPics = New System.Windows.Forms.Button
        Me.StopScanPics = New System.Windows.Forms.Button
        Me.ReadTextInReader = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.anadirUnEnlace = New System.Windows.Forms.TextBox
        Me.OpenLinks = New System.Windows.Forms.Button
        Me.AddLinks = New System.Windows.Forms.Button
        Me.DeleteLinks = New System.Windows.Forms.Button
        Me.SaveLinks = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox34 = New System.Windows.Forms.GroupBox
        Me.TransferPiclistboxLbQty = New System.Windows.Forms.Label
        Me.TransferGroupBox = New System.Windows.Forms.ListBox
        Me.Exitbtn = New System.Windows.Forms.Button
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextReaderClear = New System.Windows.Forms.Button
        Me.NewsReadertxt = New System.Windows.Forms.TextBox
        Me.EliminarLosEnlaces = New System.Windows.Forms.Button
        Me.ToAddWebLinks = New System.Windows.Forms.Button
        Me.AddDifferentLnks = New System.Windows.Forms.Button
        Me.DefaultLoadList = New System.Windows.Forms.CheckBox
        Me.SavedLinks = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.ToTurnOffTrans = New System.Windows.Forms.PictureBox
        Me.UserTime = New System.Windows.Forms.TextBox
        Me.TimedLinks = New System.Windows.Forms.CheckBox
        Me.TimerVal = New System.Windows.Forms.Label
        Me.MinimizeScan = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.NowPlayingCat = New System.Windows.Forms.Label
        Me.NowPlayingDj = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.ToLoadPelneliaSel = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.PicturesCategories = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox35 = New System.Windows.Forms.GroupBox
        Me.OpenFileDialog10 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog2 = New System.Windows.Forms.SaveFileDialog
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox34.SuspendLayout()
        CType(Me.ToTurnOffTrans, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ScanBtn
        '
        Me.ScanBtn.BackgroundImage = My.Resources.Resources.Ph7
        Me.ScanBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ScanBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ScanBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScanBtn.ForeColor = System.Drawing.Color.DarkRed
        Me.ScanBtn.Location = New System.Drawing.Point(90, 500)
        Me.ScanBtn.Name = "ScanBtn"
        Me.ScanBtn.Size = New System.Drawing.Size(35, 14)
        Me.ScanBtn.TabIndex = 349
        Me.ScanBtn.Text = "SCAN"
        Me.ToolTip1.SetToolTip(Me.ScanBtn, "Otear Selecciones.")
        Me.ScanBtn.UseVisualStyleBackColor = True
        '
        'ScanClose
        '
        Me.ScanClose.BackColor = System.Drawing.Color.Red
        Me.ScanClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ScanClose.FlatAppearance.BorderColor = System.Drawing.Color.Olive
        Me.ScanClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScanClose.ForeColor = System.Drawing.Color.White
        Me.ScanClose.Location = New System.Drawing.Point(152, 500)
        Me.ScanClose.Name = "ScanClose"
        Me.ScanClose.Size = New System.Drawing.Size(118, 10)
        Me.ScanClose.TabIndex = 1689
        Me.ToolTip1.SetToolTip(Me.ScanClose, "Close Scan." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cerrar Oteador.")
        Me.ScanClose.UseVisualStyleBackColor = False
        Me.ScanClose.Visible = False
        '
        'StopScanBtn
        '
        Me.StopScanBtn.BackgroundImage = My.Resources.Resources.Ph7
        Me.StopScanBtn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.StopScanBtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StopScanBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StopScanBtn.ForeColor = System.Drawing.Color.DarkRed
        Me.StopScanBtn.Location = New System.Drawing.Point(42, 500)
        Me.StopScanBtn.Name = "StopScanBtn"
        Me.StopScanBtn.Size = New System.Drawing.Size(35, 13)
        Me.StopScanBtn.TabIndex = 1690
        Me.StopScanBtn.Text = "Stop Scan"
        Me.StopScanBtn.UseVisualStyleBackColor = True
        Me.StopScanBtn.Visible = False
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 0
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        '
        'MesgFont
        '
        Me.MesgFont.BackColor = System.Drawing.Color.Black
        Me.MesgFont.Cursor = System.Windows.Forms.Cursors.Cross
        Me.MesgFont.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MesgFont.ForeColor = System.Drawing.Color.White
        Me.MesgFont.Location = New System.Drawing.Point(15, 480)
        Me.MesgFont.Name = "MesgFont"
        Me.MesgFont.Size = New System.Drawing.Size(10, 10)
        Me.MesgFont.TabIndex = 1691
        Me.ToolTip1.SetToolTip(Me.MesgFont, "Move." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mover.")
        Me.MesgFont.UseVisualStyleBackColor = False
        Me.MesgFont.Visible = False
        '
        'MesgColor
        '
        Me.MesgColor.BackColor = System.Drawing.Color.Black
        Me.MesgColor.Cursor = System.Windows.Forms.Cursors.Cross
        Me.MesgColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MesgColor.ForeColor = System.Drawing.Color.White
        Me.MesgColor.Location = New System.Drawing.Point(289, 500)
        Me.MesgColor.Name = "MesgColor"
        Me.MesgColor.Size = New System.Drawing.Size(10, 10)
        Me.MesgColor.TabIndex = 1692
        Me.ToolTip1.SetToolTip(Me.MesgColor, "Move." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mover.")
        Me.MesgColor.UseVisualStyleBackColor = False
        Me.MesgColor.Visible = False
        '
        'ScanPics
        '
        Me.ScanPics.BackColor = System.Drawing.Color.YellowGreen
        Me.ScanPics.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ScanPics.FlatAppearance.BorderSize = 0
        Me.ScanPics.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ScanPics.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScanPics.ForeColor = System.Drawing.Color.YellowGreen
        Me.ScanPics.Location = New System.Drawing.Point(131, 500)
        Me.ScanPics.Name = "ScanPics"
        Me.ScanPics.Size = New System.Drawing.Size(10, 10)
        Me.ScanPics.TabIndex = 1693
        Me.ToolTip1.SetToolTip(Me.ScanPics, "Start Picture Scan." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Comienza a Otear las Fotografías.")
        Me.ScanPics.UseVisualStyleBackColor = False
        Me.ScanPics.Visible = False
        '
        'StopScanPics
        '
        Me.StopScanPics.BackColor = System.Drawing.Color.Red
        Me.StopScanPics.Cursor = System.Windows.Forms.Cursors.Hand
        Me.StopScanPics.FlatAppearance.BorderSize = 0
        Me.StopScanPics.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.StopScanPics.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StopScanPics.ForeColor = System.Drawing.Color.White
        Me.StopScanPics.Location = New System.Drawing.Point(275, 500)
        Me.StopScanPics.Name = "StopScanPics"
        Me.StopScanPics.Size = New System.Drawing.Size(10, 10)
        Me.StopScanPics.TabIndex = 1694
        Me.ToolTip1.SetToolTip(Me.StopScanPics, "Stop Picture Scan." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Detener el Oteador de las Fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.StopScanPics.UseVisualStyleBackColor = False
        Me.StopScanPics.Visible = False
        '
        'ReadTextInReader
        '
        Me.ReadTextInReader.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ReadTextInReader.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ReadTextInReader.FlatAppearance.BorderSize = 0
        Me.ReadTextInReader.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ReadTextInReader.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ReadTextInReader.Image = My.Resources.Resources.startwithoutdebugging_6556
        Me.ReadTextInReader.Location = New System.Drawing.Point(220, 445)
        Me.ReadTextInReader.Name = "ReadTextInReader"
        Me.ReadTextInReader.Size = New System.Drawing.Size(22, 22)
        Me.ReadTextInReader.TabIndex = 1698
        Me.ToolTip1.SetToolTip(Me.ReadTextInReader, "Pelnelia to Read." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Leer.")
        Me.ReadTextInReader.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(5, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 15)
        Me.Label2.TabIndex = 1697
        Me.Label2.Text = "www."
        Me.ToolTip1.SetToolTip(Me.Label2, "www.")
        '
        'anadirUnEnlace
        '
        Me.anadirUnEnlace.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.anadirUnEnlace.Location = New System.Drawing.Point(43, 22)
        Me.anadirUnEnlace.Name = "anadirUnEnlace"
        Me.anadirUnEnlace.ReadOnly = True
        Me.anadirUnEnlace.Size = New System.Drawing.Size(213, 22)
        Me.anadirUnEnlace.TabIndex = 1696
        Me.ToolTip1.SetToolTip(Me.anadirUnEnlace, "Enter here your News Url Link.  Example: cnn.com" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escribir" & _
                " aquí su Enlace de Noticias.  Ejemplo: cnn.com")
        '
        'OpenLinks
        '
        Me.OpenLinks.BackgroundImage = My.Resources.Resources.Ph7
        Me.OpenLinks.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.OpenLinks.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OpenLinks.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenLinks.ForeColor = System.Drawing.Color.Maroon
        Me.OpenLinks.Location = New System.Drawing.Point(260, 15)
        Me.OpenLinks.Name = "OpenLinks"
        Me.OpenLinks.Size = New System.Drawing.Size(105, 36)
        Me.OpenLinks.TabIndex = 1695
        Me.OpenLinks.Text = "Load Saved Links"
        Me.OpenLinks.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.ToolTip1.SetToolTip(Me.OpenLinks, "Pelnelia to Add Links to Web Viewers." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para" & _
                " Añadir los Enlaces a los" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Panoramas de Navegación.")
        Me.OpenLinks.UseVisualStyleBackColor = True
        '
        'AddLinks
        '
        Me.AddLinks.BackgroundImage = My.Resources.Resources.Ph7
        Me.AddLinks.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.AddLinks.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AddLinks.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddLinks.ForeColor = System.Drawing.Color.Maroon
        Me.AddLinks.Location = New System.Drawing.Point(43, 53)
        Me.AddLinks.Name = "AddLinks"
        Me.AddLinks.Size = New System.Drawing.Size(87, 36)
        Me.AddLinks.TabIndex = 1701
        Me.AddLinks.Text = "Add a Link." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.AddLinks.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.ToolTip1.SetToolTip(Me.AddLinks, "Add a Link to the Database." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir un Enlace a la Base de Datos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.AddLinks.UseVisualStyleBackColor = True
        '
        'DeleteLinks
        '
        Me.DeleteLinks.BackgroundImage = My.Resources.Resources.Ph7
        Me.DeleteLinks.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.DeleteLinks.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DeleteLinks.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteLinks.ForeColor = System.Drawing.Color.Maroon
        Me.DeleteLinks.Location = New System.Drawing.Point(138, 53)
        Me.DeleteLinks.Name = "DeleteLinks"
        Me.DeleteLinks.Size = New System.Drawing.Size(87, 36)
        Me.DeleteLinks.TabIndex = 1696
        Me.DeleteLinks.Text = "Delete a Link." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DeleteLinks.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.ToolTip1.SetToolTip(Me.DeleteLinks, "Add your Temporary News Url Link." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir su Enlace de Noticias T" & _
                "emporeramente.")
        Me.DeleteLinks.UseVisualStyleBackColor = True
        '
        'SaveLinks
        '
        Me.SaveLinks.BackgroundImage = My.Resources.Resources.Ph7
        Me.SaveLinks.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.SaveLinks.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveLinks.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveLinks.ForeColor = System.Drawing.Color.Maroon
        Me.SaveLinks.Location = New System.Drawing.Point(260, 53)
        Me.SaveLinks.Name = "SaveLinks"
        Me.SaveLinks.Size = New System.Drawing.Size(105, 36)
        Me.SaveLinks.TabIndex = 1702
        Me.SaveLinks.Text = "Save"
        Me.SaveLinks.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.ToolTip1.SetToolTip(Me.SaveLinks, "Pelnelia to Save Changes to the Links Database." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer C" & _
                "lic para Guardar los Cambios a la " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Base de Datos de los Enlaces." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.SaveLinks.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(194, 178)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(26, 13)
        Me.Label1.TabIndex = 1703
        Me.Label1.Text = "Qty:"
        Me.ToolTip1.SetToolTip(Me.Label1, "www.")
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.TransferPiclistboxLbQty)
        Me.GroupBox34.ForeColor = System.Drawing.Color.White
        Me.GroupBox34.Location = New System.Drawing.Point(223, 168)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(141, 28)
        Me.GroupBox34.TabIndex = 1700
        Me.GroupBox34.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox34, "Quantity of Links on the Database." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de Enlaces en la Base de Datos.")
        '
        'TransferPiclistboxLbQty
        '
        Me.TransferPiclistboxLbQty.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TransferPiclistboxLbQty.AutoSize = True
        Me.TransferPiclistboxLbQty.Location = New System.Drawing.Point(63, 12)
        Me.TransferPiclistboxLbQty.Name = "TransferPiclistboxLbQty"
        Me.TransferPiclistboxLbQty.Size = New System.Drawing.Size(13, 13)
        Me.TransferPiclistboxLbQty.TabIndex = 102
        Me.TransferPiclistboxLbQty.Text = "0"
        '
        'TransferGroupBox
        '
        Me.TransferGroupBox.AllowDrop = True
        Me.TransferGroupBox.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TransferGroupBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransferGroupBox.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransferGroupBox.FormattingEnabled = True
        Me.TransferGroupBox.Location = New System.Drawing.Point(3, 13)
        Me.TransferGroupBox.Name = "TransferGroupBox"
        Me.TransferGroupBox.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TransferGroupBox.Size = New System.Drawing.Size(347, 41)
        Me.TransferGroupBox.TabIndex = 1627
        Me.ToolTip1.SetToolTip(Me.TransferGroupBox, "Drag Menu to Desired Location." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Arrastrar el Menú a la Localidad deseada.")
        '
        'Exitbtn
        '
        Me.Exitbtn.BackColor = System.Drawing.Color.DimGray
        Me.Exitbtn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Exitbtn.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Exitbtn.ForeColor = System.Drawing.Color.Maroon
        Me.Exitbtn.Location = New System.Drawing.Point(35, 398)
        Me.Exitbtn.Name = "Exitbtn"
        Me.Exitbtn.Size = New System.Drawing.Size(323, 25)
        Me.Exitbtn.TabIndex = 1704
        Me.Exitbtn.Text = "                                           Exit"
        Me.Exitbtn.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.Exitbtn, "Close Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cerrar el Menú.")
        Me.Exitbtn.UseVisualStyleBackColor = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(11, 159)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(353, 5)
        Me.ProgressBar1.TabIndex = 1705
        Me.ToolTip1.SetToolTip(Me.ProgressBar1, "Data Loading Progress." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Progreso de Carga de la Data.")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(10, 405)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(115, 13)
        Me.Label3.TabIndex = 1707
        Me.Label3.Text = "Voice Reader [English]"
        Me.ToolTip1.SetToolTip(Me.Label3, "www.")
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(149, 520)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 13)
        Me.Label4.TabIndex = 1708
        Me.Label4.Text = "Pelnelia to Read"
        Me.ToolTip1.SetToolTip(Me.Label4, "www.")
        '
        'TextReaderClear
        '
        Me.TextReaderClear.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TextReaderClear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TextReaderClear.FlatAppearance.BorderSize = 0
        Me.TextReaderClear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TextReaderClear.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.TextReaderClear.Image = My.Resources.Resources.delete
        Me.TextReaderClear.Location = New System.Drawing.Point(275, 448)
        Me.TextReaderClear.Name = "TextReaderClear"
        Me.TextReaderClear.Size = New System.Drawing.Size(22, 22)
        Me.TextReaderClear.TabIndex = 1709
        Me.ToolTip1.SetToolTip(Me.TextReaderClear, "Pelnelia to Erase Reader Text." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Borrar el Texto del Lector.")
        Me.TextReaderClear.UseVisualStyleBackColor = True
        '
        'NewsReadertxt
        '
        Me.NewsReadertxt.Location = New System.Drawing.Point(4, 11)
        Me.NewsReadertxt.Multiline = True
        Me.NewsReadertxt.Name = "NewsReadertxt"
        Me.NewsReadertxt.Size = New System.Drawing.Size(346, 74)
        Me.NewsReadertxt.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.NewsReadertxt, "Enter Text to Read here." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar el Texto a Leer Aquí.")
        '
        'EliminarLosEnlaces
        '
        Me.EliminarLosEnlaces.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EliminarLosEnlaces.FlatAppearance.BorderSize = 0
        Me.EliminarLosEnlaces.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EliminarLosEnlaces.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.EliminarLosEnlaces.Image = My.Resources.Resources.delete
        Me.EliminarLosEnlaces.Location = New System.Drawing.Point(230, 59)
        Me.EliminarLosEnlaces.Name = "EliminarLosEnlaces"
        Me.EliminarLosEnlaces.Size = New System.Drawing.Size(22, 22)
        Me.EliminarLosEnlaces.TabIndex = 1710
        Me.ToolTip1.SetToolTip(Me.EliminarLosEnlaces, "Pelnelia to Clear all Links Temporarily." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Eliminar todos los Enlaces Temporeram" & _
                "ente.")
        Me.EliminarLosEnlaces.UseVisualStyleBackColor = True
        '
        'ToAddWebLinks
        '
        Me.ToAddWebLinks.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ToAddWebLinks.FlatAppearance.BorderSize = 0
        Me.ToAddWebLinks.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ToAddWebLinks.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ToAddWebLinks.Image = My.Resources.Resources.AddLinkToWorkItem1
        Me.ToAddWebLinks.Location = New System.Drawing.Point(11, 59)
        Me.ToAddWebLinks.Name = "ToAddWebLinks"
        Me.ToAddWebLinks.Size = New System.Drawing.Size(22, 22)
        Me.ToAddWebLinks.TabIndex = 1711
        Me.ToolTip1.SetToolTip(Me.ToAddWebLinks, "Pelnelia to Refresh and Reuse Internet's Default Links." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia" & _
                " para Refrescar y volver a utilizar los " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enlaces Iniciales del Internet.")
        Me.ToAddWebLinks.UseVisualStyleBackColor = True
        '
        'AddDifferentLnks
        '
        Me.AddDifferentLnks.Cursor = System.Windows.Forms.Cursors.Hand
        Me.AddDifferentLnks.FlatAppearance.BorderSize = 0
        Me.AddDifferentLnks.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddDifferentLnks.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.AddDifferentLnks.Image = My.Resources.Resources.save
        Me.AddDifferentLnks.Location = New System.Drawing.Point(5, 173)
        Me.AddDifferentLnks.Name = "AddDifferentLnks"
        Me.AddDifferentLnks.Size = New System.Drawing.Size(22, 22)
        Me.AddDifferentLnks.TabIndex = 1712
        Me.ToolTip1.SetToolTip(Me.AddDifferentLnks, "Load the Playlist to the Board Panel to Save." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar el Listado de Selecciones al Panel de Enlaces pa" & _
                "ra Guardar.")
        Me.AddDifferentLnks.UseVisualStyleBackColor = True
        '
        'DefaultLoadList
        '
        Me.DefaultLoadList.AutoSize = True
        Me.DefaultLoadList.Location = New System.Drawing.Point(11, 209)
        Me.DefaultLoadList.Name = "DefaultLoadList"
        Me.DefaultLoadList.Size = New System.Drawing.Size(140, 17)
        Me.DefaultLoadList.TabIndex = 1713
        Me.DefaultLoadList.Text = "Default Links at Startup."
        Me.ToolTip1.SetToolTip(Me.DefaultLoadList, "Select to Use your Links at the Program Startup." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar para ulilizar sus Enlaces al " & _
                "Cargar el Programa.")
        Me.DefaultLoadList.UseVisualStyleBackColor = True
        Me.DefaultLoadList.Visible = False
        '
        'SavedLinks
        '
        Me.SavedLinks.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SavedLinks.Location = New System.Drawing.Point(10, 234)
        Me.SavedLinks.Name = "SavedLinks"
        Me.SavedLinks.Size = New System.Drawing.Size(354, 21)
        Me.SavedLinks.TabIndex = 1714
        Me.ToolTip1.SetToolTip(Me.SavedLinks, "Write here your News Url Link.  Example: cnn.com" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Escribir" & _
                " aquí su Enlace de Noticias.  Ejemplo: cnn.com")
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(27, 178)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(141, 13)
        Me.Label5.TabIndex = 1715
        Me.Label5.Text = "Load Media Playlist to Save."
        Me.ToolTip1.SetToolTip(Me.Label5, "www.")
        '
        'ToTurnOffTrans
        '
        Me.ToTurnOffTrans.BackColor = System.Drawing.Color.Black
        Me.ToTurnOffTrans.BackgroundImage = My.Resources.Resources.bgroundBlack
        Me.ToTurnOffTrans.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToTurnOffTrans.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ToTurnOffTrans.ErrorImage = My.Resources.Resources.bgroundBlack
        Me.ToTurnOffTrans.Image = My.Resources.Resources.eye
        Me.ToTurnOffTrans.Location = New System.Drawing.Point(190, 342)
        Me.ToTurnOffTrans.Name = "ToTurnOffTrans"
        Me.ToTurnOffTrans.Size = New System.Drawing.Size(10, 10)
        Me.ToTurnOffTrans.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ToTurnOffTrans.TabIndex = 2046
        Me.ToTurnOffTrans.TabStop = False
        Me.ToolTip1.SetToolTip(Me.ToTurnOffTrans, "Turn Transparency Off." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Apagar la Transparencia.")
        '
        'UserTime
        '
        Me.UserTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserTime.Location = New System.Drawing.Point(271, 206)
        Me.UserTime.MaxLength = 6
        Me.UserTime.Name = "UserTime"
        Me.UserTime.ReadOnly = True
        Me.UserTime.Size = New System.Drawing.Size(44, 22)
        Me.UserTime.TabIndex = 2047
        Me.UserTime.Text = "600"
        Me.UserTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.UserTime, "Enter Links Change Time in Seconds." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar el T" & _
                "iempo de Cambio de los Enlaces en Segundos.")
        '
        'TimedLinks
        '
        Me.TimedLinks.AutoSize = True
        Me.TimedLinks.Checked = True
        Me.TimedLinks.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TimedLinks.Enabled = False
        Me.TimedLinks.Location = New System.Drawing.Point(170, 209)
        Me.TimedLinks.Name = "TimedLinks"
        Me.TimedLinks.Size = New System.Drawing.Size(15, 14)
        Me.TimedLinks.TabIndex = 2048
        Me.ToolTip1.SetToolTip(Me.TimedLinks, "Select to Activate the Automatic Timed Links Changer." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Seleccionar para Activar el Cambiador Automático Pr" & _
                "ogramado de Enlaces.")
        Me.TimedLinks.UseVisualStyleBackColor = True
        '
        'TimerVal
        '
        Me.TimerVal.AutoSize = True
        Me.TimerVal.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.TimerVal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimerVal.ForeColor = System.Drawing.Color.White
        Me.TimerVal.Location = New System.Drawing.Point(319, 210)
        Me.TimerVal.MaximumSize = New System.Drawing.Size(44, 16)
        Me.TimerVal.Name = "TimerVal"
        Me.TimerVal.Size = New System.Drawing.Size(29, 16)
        Me.TimerVal.TabIndex = 2049
        Me.TimerVal.Text = "600"
        Me.ToolTip1.SetToolTip(Me.TimerVal, "www.")
        '
        'MinimizeScan
        '
        Me.MinimizeScan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MinimizeScan.FlatAppearance.BorderSize = 0
        Me.MinimizeScan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MinimizeScan.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.MinimizeScan.Image = My.Resources.Resources.minus
        Me.MinimizeScan.Location = New System.Drawing.Point(169, 334)
        Me.MinimizeScan.Name = "MinimizeScan"
        Me.MinimizeScan.Size = New System.Drawing.Size(22, 22)
        Me.MinimizeScan.TabIndex = 2050
        Me.ToolTip1.SetToolTip(Me.MinimizeScan, "Pelnelia to Minimize." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hacer Pelnelia para Minimizar.")
        Me.MinimizeScan.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(6, 11)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(102, 15)
        Me.Label6.TabIndex = 1698
        Me.Label6.Text = "Playing Category:"
        Me.ToolTip1.SetToolTip(Me.Label6, "www.")
        '
        'NowPlayingCat
        '
        Me.NowPlayingCat.AutoSize = True
        Me.NowPlayingCat.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NowPlayingCat.ForeColor = System.Drawing.Color.OrangeRed
        Me.NowPlayingCat.Location = New System.Drawing.Point(136, 11)
        Me.NowPlayingCat.Name = "NowPlayingCat"
        Me.NowPlayingCat.Size = New System.Drawing.Size(0, 15)
        Me.NowPlayingCat.TabIndex = 1699
        Me.ToolTip1.SetToolTip(Me.NowPlayingCat, "Current Category Selection Playing." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección de Categoria Corriendo Ahora." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'NowPlayingDj
        '
        Me.NowPlayingDj.AutoSize = True
        Me.NowPlayingDj.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NowPlayingDj.ForeColor = System.Drawing.Color.SandyBrown
        Me.NowPlayingDj.Location = New System.Drawing.Point(27, 14)
        Me.NowPlayingDj.Name = "NowPlayingDj"
        Me.NowPlayingDj.Size = New System.Drawing.Size(19, 11)
        Me.NowPlayingDj.TabIndex = 1699
        Me.NowPlayingDj.Text = "Test"
        Me.ToolTip1.SetToolTip(Me.NowPlayingDj, "Current Selection Playing." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección Corriendo Ahora.")
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(6, 11)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(22, 15)
        Me.Label8.TabIndex = 1698
        Me.Label8.Text = "DJ:"
        Me.ToolTip1.SetToolTip(Me.Label8, "www.")
        '
        'ToLoadPelneliaSel
        '
        Me.ToLoadPelneliaSel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ToLoadPelneliaSel.FlatAppearance.BorderSize = 0
        Me.ToLoadPelneliaSel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ToLoadPelneliaSel.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ToLoadPelneliaSel.Image = My.Resources.Resources.music_beam
        Me.ToLoadPelneliaSel.Location = New System.Drawing.Point(5, 334)
        Me.ToLoadPelneliaSel.Name = "ToLoadPelneliaSel"
        Me.ToLoadPelneliaSel.Size = New System.Drawing.Size(22, 22)
        Me.ToLoadPelneliaSel.TabIndex = 2051
        Me.ToolTip1.SetToolTip(Me.ToLoadPelneliaSel, "Load the Pelnelia Selections Category Selector." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar el Selector de Categorias de Selecciones.")
        Me.ToLoadPelneliaSel.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(26, 339)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(121, 13)
        Me.Label7.TabIndex = 2052
        Me.Label7.Text = "Pelnelia Selections Selector."
        Me.ToolTip1.SetToolTip(Me.Label7, "www.")
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(244, 339)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(125, 13)
        Me.Label9.TabIndex = 2054
        Me.Label9.Text = "Foto Selections Selector."
        Me.ToolTip1.SetToolTip(Me.Label9, "www.")
        '
        'PicturesCategories
        '
        Me.PicturesCategories.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicturesCategories.FlatAppearance.BorderSize = 0
        Me.PicturesCategories.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicturesCategories.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.PicturesCategories.Image = My.Resources.Resources.photo_album
        Me.PicturesCategories.Location = New System.Drawing.Point(223, 334)
        Me.PicturesCategories.Name = "PicturesCategories"
        Me.PicturesCategories.Size = New System.Drawing.Size(22, 22)
        Me.PicturesCategories.TabIndex = 2053
        Me.ToolTip1.SetToolTip(Me.PicturesCategories, "Load the Foto Selections Category Selector." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar el Selector de Categorias de Fotografías.")
        Me.PicturesCategories.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button1.Image = My.Resources.Resources.padlock_closed
        Me.Button1.Location = New System.Drawing.Point(330, 9)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(18, 18)
        Me.Button1.TabIndex = 2055
        Me.ToolTip1.SetToolTip(Me.Button1, "Load the Playlist Control." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cargar el Panel de Enlaces.")
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.PicturesCategories)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.ToLoadPelneliaSel)
        Me.GroupBox2.Controls.Add(Me.GroupBox4)
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Controls.Add(Me.SavedLinks)
        Me.GroupBox2.Controls.Add(Me.MinimizeScan)
        Me.GroupBox2.Controls.Add(Me.TimerVal)
        Me.GroupBox2.Controls.Add(Me.UserTime)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.AddDifferentLnks)
        Me.GroupBox2.Controls.Add(Me.ToTurnOffTrans)
        Me.GroupBox2.Controls.Add(Me.EliminarLosEnlaces)
        Me.GroupBox2.Controls.Add(Me.OpenLinks)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.anadirUnEnlace)
        Me.GroupBox2.Controls.Add(Me.GroupBox35)
        Me.GroupBox2.Controls.Add(Me.DefaultLoadList)
        Me.GroupBox2.Controls.Add(Me.GroupBox34)
        Me.GroupBox2.Controls.Add(Me.AddLinks)
        Me.GroupBox2.Controls.Add(Me.ToAddWebLinks)
        Me.GroupBox2.Controls.Add(Me.DeleteLinks)
        Me.GroupBox2.Controls.Add(Me.SaveLinks)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.ProgressBar1)
        Me.GroupBox2.Controls.Add(Me.TimedLinks)
        Me.GroupBox2.ForeColor = System.Drawing.Color.White
        Me.GroupBox2.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(374, 366)
        Me.GroupBox2.TabIndex = 1707
        Me.GroupBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox2, "Pelnelia Links Configuration Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Menú de Configuración de Enlaces de Pelnelia.")
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(187, 209)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(84, 13)
        Me.Label10.TabIndex = 2055
        Me.Label10.Text = "Timed Category:"
        Me.ToolTip1.SetToolTip(Me.Label10, "www.")
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.NowPlayingDj)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.ForeColor = System.Drawing.Color.White
        Me.GroupBox4.Location = New System.Drawing.Point(11, 292)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(353, 32)
        Me.GroupBox4.TabIndex = 1701
        Me.GroupBox4.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button1)
        Me.GroupBox3.Controls.Add(Me.NowPlayingCat)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.ForeColor = System.Drawing.Color.White
        Me.GroupBox3.Location = New System.Drawing.Point(11, 258)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(353, 32)
        Me.GroupBox3.TabIndex = 1700
        Me.GroupBox3.TabStop = False
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.TransferGroupBox)
        Me.GroupBox35.ForeColor = System.Drawing.Color.White
        Me.GroupBox35.Location = New System.Drawing.Point(11, 95)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(353, 61)
        Me.GroupBox35.TabIndex = 1699
        Me.GroupBox35.TabStop = False
        '
        'OpenFileDialog10
        '
        Me.OpenFileDialog10.FileName = "OpenFileDialog1"
        '
        'SaveFileDialog2
        '
        Me.SaveFileDialog2.Filter = "|*.txt"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.NewsReadertxt)
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(12, 417)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(361, 89)
        Me.GroupBox1.TabIndex = 1706
        Me.GroupBox1.TabStop = False
        '
        'Timer4
        '
        Me.Timer4.Interval = 1000
        '
        'Timer5
        '
        Me.Timer5.Interval = 1000
        '
        'Scan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(385, 381)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.TextReaderClear)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ReadTextInReader)
        Me.Controls.Add(Me.StopScanPics)
        Me.Controls.Add(Me.ScanPics)
        Me.Controls.Add(Me.MesgColor)
        Me.Controls.Add(Me.MesgFont)
        Me.Controls.Add(Me.ScanClose)
        Me.Controls.Add(Me.ScanBtn)
        Me.Controls.Add(Me.StopScanBtn)
        Me.Controls.Add(Me.Exitbtn)
        Me.Cursor = System.Windows.Forms.Cursors.Cross
        Me.DoubleBuffered = True
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "Scan"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LINKS CONFIGURATION MENU"
        Me.ToolTip1.SetToolTip(Me, "Pelnelia Links Configuration Menu." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Menú de Configuración de Enlaces de Pelnelia.")
        Me.TransparencyKey = System.Drawing.Color.Black
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox34.PerformLayout()
        CType(Me.ToTurnOffTrans, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
