<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Player2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Player2))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MainRepeat = New System.Windows.Forms.PictureBox()
        Me.MainUnRepeater = New System.Windows.Forms.PictureBox()
        Me.MainPlay = New System.Windows.Forms.PictureBox()
        Me.MainUnpause = New System.Windows.Forms.PictureBox()
        Me.MainAddSel = New System.Windows.Forms.PictureBox()
        Me.LabelOpacity = New System.Windows.Forms.Label()
        Me.MainFoward = New System.Windows.Forms.PictureBox()
        Me.MainReverse = New System.Windows.Forms.PictureBox()
        Me.MainStop = New System.Windows.Forms.PictureBox()
        Me.MainPause = New System.Windows.Forms.PictureBox()
        Me.MesgFont = New System.Windows.Forms.Button()
        Me.MesgColor = New System.Windows.Forms.Button()
        Me.MainTrackBar = New System.Windows.Forms.TrackBar()
        Me.RaiseVolume = New System.Windows.Forms.Button()
        Me.RaiseVolumeTimer = New System.Windows.Forms.Button()
        Me.LowerVolumeTimer = New System.Windows.Forms.Button()
        Me.LowerVolume = New System.Windows.Forms.Button()
        Me.SelSearchTBox = New System.Windows.Forms.TextBox()
        Me.SrchAutoPlay = New System.Windows.Forms.CheckBox()
        Me.Go = New System.Windows.Forms.Button()
        Me.playerframe2 = New System.Windows.Forms.Button()
        Me.MinimzPlayer = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.MainRepeat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainUnRepeater, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPlay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainUnpause, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainAddSel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainFoward, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainReverse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainStop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPause, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 0
        Me.ToolTip1.AutoPopDelay = 5000
        '
        'MainRepeat
        '
        Me.MainRepeat.BackColor = System.Drawing.Color.Gainsboro
        Me.MainRepeat.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MainRepeat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainRepeat.Image = My.Resources.Resources._003421_Repeat
        Me.MainRepeat.Location = New System.Drawing.Point(39, 4)
        Me.MainRepeat.Name = "MainRepeat"
        Me.MainRepeat.Size = New System.Drawing.Size(30, 25)
        Me.MainRepeat.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MainRepeat.TabIndex = 1926
        Me.MainRepeat.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MainRepeat, "Repeat Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Repetir Selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'MainUnRepeater
        '
        Me.MainUnRepeater.BackColor = System.Drawing.Color.Gainsboro
        Me.MainUnRepeater.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MainUnRepeater.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainUnRepeater.Image = My.Resources.Resources.sil003422_UnDoRepeat
        Me.MainUnRepeater.Location = New System.Drawing.Point(39, 4)
        Me.MainUnRepeater.Name = "MainUnRepeater"
        Me.MainUnRepeater.Size = New System.Drawing.Size(30, 25)
        Me.MainUnRepeater.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MainUnRepeater.TabIndex = 1932
        Me.MainUnRepeater.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MainUnRepeater, "Stop Repeat Action." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Detener la Acción de Repetir." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.MainUnRepeater.Visible = False
        '
        'MainPlay
        '
        Me.MainPlay.BackColor = System.Drawing.Color.Gainsboro
        Me.MainPlay.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MainPlay.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPlay.Image = My.Resources.Resources.Sil003402
        Me.MainPlay.Location = New System.Drawing.Point(146, 4)
        Me.MainPlay.Name = "MainPlay"
        Me.MainPlay.Size = New System.Drawing.Size(30, 25)
        Me.MainPlay.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MainPlay.TabIndex = 1921
        Me.MainPlay.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MainPlay, "Play." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Poner en Marcha.")
        '
        'MainUnpause
        '
        Me.MainUnpause.BackColor = System.Drawing.Color.Gainsboro
        Me.MainUnpause.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MainUnpause.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainUnpause.Image = My.Resources.Resources.sil003407
        Me.MainUnpause.Location = New System.Drawing.Point(146, 4)
        Me.MainUnpause.Name = "MainUnpause"
        Me.MainUnpause.Size = New System.Drawing.Size(30, 25)
        Me.MainUnpause.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MainUnpause.TabIndex = 1931
        Me.MainUnpause.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MainUnpause, "Resume Playing." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Poner en Marcha Nuevamente.")
        Me.MainUnpause.Visible = False
        '
        'MainAddSel
        '
        Me.MainAddSel.BackColor = System.Drawing.Color.Gainsboro
        Me.MainAddSel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MainAddSel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainAddSel.Image = My.Resources.Resources._003447_AddSel
        Me.MainAddSel.Location = New System.Drawing.Point(3, 4)
        Me.MainAddSel.Name = "MainAddSel"
        Me.MainAddSel.Size = New System.Drawing.Size(30, 25)
        Me.MainAddSel.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MainAddSel.TabIndex = 1927
        Me.MainAddSel.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MainAddSel, "Add Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Añadir Selecciónes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'LabelOpacity
        '
        Me.LabelOpacity.AutoSize = True
        Me.LabelOpacity.BackColor = System.Drawing.Color.Transparent
        Me.LabelOpacity.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOpacity.ForeColor = System.Drawing.Color.Tan
        Me.LabelOpacity.Location = New System.Drawing.Point(100, 44)
        Me.LabelOpacity.Name = "LabelOpacity"
        Me.LabelOpacity.Size = New System.Drawing.Size(18, 9)
        Me.LabelOpacity.TabIndex = 1929
        Me.LabelOpacity.Text = "0 %"
        Me.ToolTip1.SetToolTip(Me.LabelOpacity, "Volume Percent." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Porciento del Volúmen.")
        Me.LabelOpacity.Visible = False
        '
        'MainFoward
        '
        Me.MainFoward.BackColor = System.Drawing.Color.Gainsboro
        Me.MainFoward.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MainFoward.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainFoward.Image = My.Resources.Resources.sil003406
        Me.MainFoward.Location = New System.Drawing.Point(181, 4)
        Me.MainFoward.Name = "MainFoward"
        Me.MainFoward.Size = New System.Drawing.Size(30, 25)
        Me.MainFoward.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MainFoward.TabIndex = 1925
        Me.MainFoward.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MainFoward, "Next Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Siguiente Selección." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'MainReverse
        '
        Me.MainReverse.BackColor = System.Drawing.Color.Gainsboro
        Me.MainReverse.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MainReverse.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainReverse.Image = My.Resources.Resources.sil003405
        Me.MainReverse.Location = New System.Drawing.Point(75, 4)
        Me.MainReverse.Name = "MainReverse"
        Me.MainReverse.Size = New System.Drawing.Size(30, 25)
        Me.MainReverse.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MainReverse.TabIndex = 1924
        Me.MainReverse.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MainReverse, "Previous Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Selección Previa.")
        '
        'MainStop
        '
        Me.MainStop.BackColor = System.Drawing.Color.Gainsboro
        Me.MainStop.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MainStop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainStop.Image = My.Resources.Resources.sil003408
        Me.MainStop.Location = New System.Drawing.Point(111, 4)
        Me.MainStop.Name = "MainStop"
        Me.MainStop.Size = New System.Drawing.Size(30, 25)
        Me.MainStop.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MainStop.TabIndex = 1923
        Me.MainStop.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MainStop, "Stop." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Detener." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'MainPause
        '
        Me.MainPause.BackColor = System.Drawing.Color.Gainsboro
        Me.MainPause.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MainPause.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MainPause.Image = My.Resources.Resources.sil003407
        Me.MainPause.Location = New System.Drawing.Point(146, 4)
        Me.MainPause.Name = "MainPause"
        Me.MainPause.Size = New System.Drawing.Size(30, 25)
        Me.MainPause.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MainPause.TabIndex = 1922
        Me.MainPause.TabStop = False
        Me.ToolTip1.SetToolTip(Me.MainPause, "Pause." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Poner en Pausa.")
        Me.MainPause.Visible = False
        '
        'MesgFont
        '
        Me.MesgFont.BackColor = System.Drawing.Color.Black
        Me.MesgFont.BackgroundImage = My.Resources.Resources.user_female
        Me.MesgFont.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MesgFont.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MesgFont.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.MesgFont.FlatAppearance.BorderSize = 0
        Me.MesgFont.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MesgFont.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MesgFont.ForeColor = System.Drawing.Color.White
        Me.MesgFont.Location = New System.Drawing.Point(1, 38)
        Me.MesgFont.Name = "MesgFont"
        Me.MesgFont.Size = New System.Drawing.Size(16, 16)
        Me.MesgFont.TabIndex = 1918
        Me.ToolTip1.SetToolTip(Me.MesgFont, "Player 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reproductor 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click to Cue a Sel" & _
                "ection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cliquear para Programar una Selección.")
        Me.MesgFont.UseVisualStyleBackColor = False
        '
        'MesgColor
        '
        Me.MesgColor.BackColor = System.Drawing.Color.Black
        Me.MesgColor.BackgroundImage = My.Resources.Resources.power_off
        Me.MesgColor.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.MesgColor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MesgColor.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.MesgColor.FlatAppearance.BorderSize = 0
        Me.MesgColor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MesgColor.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MesgColor.ForeColor = System.Drawing.Color.White
        Me.MesgColor.Location = New System.Drawing.Point(199, 41)
        Me.MesgColor.Name = "MesgColor"
        Me.MesgColor.Size = New System.Drawing.Size(14, 14)
        Me.MesgColor.TabIndex = 1917
        Me.ToolTip1.SetToolTip(Me.MesgColor, "Close." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cerrar.")
        Me.MesgColor.UseVisualStyleBackColor = False
        '
        'MainTrackBar
        '
        Me.MainTrackBar.BackColor = System.Drawing.Color.Black
        Me.MainTrackBar.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.MainTrackBar.Location = New System.Drawing.Point(40, 38)
        Me.MainTrackBar.Maximum = 100
        Me.MainTrackBar.Name = "MainTrackBar"
        Me.MainTrackBar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MainTrackBar.Size = New System.Drawing.Size(136, 45)
        Me.MainTrackBar.TabIndex = 1930
        Me.MainTrackBar.Tag = ""
        Me.MainTrackBar.TickStyle = System.Windows.Forms.TickStyle.None
        Me.ToolTip1.SetToolTip(Me.MainTrackBar, "Volume Control." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Control del Volúmen.")
        '
        'RaiseVolume
        '
        Me.RaiseVolume.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RaiseVolume.BackColor = System.Drawing.Color.Black
        Me.RaiseVolume.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RaiseVolume.FlatAppearance.BorderSize = 0
        Me.RaiseVolume.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RaiseVolume.Image = My.Resources.Resources.arrow_left
        Me.RaiseVolume.Location = New System.Drawing.Point(178, 38)
        Me.RaiseVolume.Name = "RaiseVolume"
        Me.RaiseVolume.Size = New System.Drawing.Size(18, 18)
        Me.RaiseVolume.TabIndex = 1920
        Me.ToolTip1.SetToolTip(Me.RaiseVolume, "Hide Volume Control." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar el Control del Volúmen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.RaiseVolume.UseVisualStyleBackColor = False
        '
        'RaiseVolumeTimer
        '
        Me.RaiseVolumeTimer.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.RaiseVolumeTimer.BackColor = System.Drawing.Color.Black
        Me.RaiseVolumeTimer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RaiseVolumeTimer.FlatAppearance.BorderSize = 0
        Me.RaiseVolumeTimer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RaiseVolumeTimer.Image = My.Resources.Resources.bullet_add_2
        Me.RaiseVolumeTimer.Location = New System.Drawing.Point(170, 44)
        Me.RaiseVolumeTimer.Name = "RaiseVolumeTimer"
        Me.RaiseVolumeTimer.Size = New System.Drawing.Size(8, 8)
        Me.RaiseVolumeTimer.TabIndex = 1934
        Me.ToolTip1.SetToolTip(Me.RaiseVolumeTimer, "Raise Volume Automatically." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Aumentar Volumen Automáticamente.")
        Me.RaiseVolumeTimer.UseVisualStyleBackColor = False
        '
        'LowerVolumeTimer
        '
        Me.LowerVolumeTimer.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LowerVolumeTimer.BackColor = System.Drawing.Color.Black
        Me.LowerVolumeTimer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LowerVolumeTimer.FlatAppearance.BorderSize = 0
        Me.LowerVolumeTimer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LowerVolumeTimer.Image = My.Resources.Resources.minus
        Me.LowerVolumeTimer.Location = New System.Drawing.Point(38, 45)
        Me.LowerVolumeTimer.Name = "LowerVolumeTimer"
        Me.LowerVolumeTimer.Size = New System.Drawing.Size(5, 5)
        Me.LowerVolumeTimer.TabIndex = 1933
        Me.ToolTip1.SetToolTip(Me.LowerVolumeTimer, "Lower Volume Automatically." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bajar Volumen Automáticamente." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.LowerVolumeTimer.UseVisualStyleBackColor = False
        '
        'LowerVolume
        '
        Me.LowerVolume.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LowerVolume.BackColor = System.Drawing.Color.Black
        Me.LowerVolume.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LowerVolume.FlatAppearance.BorderSize = 0
        Me.LowerVolume.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LowerVolume.Image = My.Resources.Resources.arrow_right
        Me.LowerVolume.Location = New System.Drawing.Point(17, 38)
        Me.LowerVolume.Name = "LowerVolume"
        Me.LowerVolume.Size = New System.Drawing.Size(18, 18)
        Me.LowerVolume.TabIndex = 1919
        Me.ToolTip1.SetToolTip(Me.LowerVolume, "View Volume Control." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar el Control del Volúmen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.LowerVolume.UseVisualStyleBackColor = False
        '
        'SelSearchTBox
        '
        Me.SelSearchTBox.Location = New System.Drawing.Point(54, 38)
        Me.SelSearchTBox.Name = "SelSearchTBox"
        Me.SelSearchTBox.Size = New System.Drawing.Size(77, 20)
        Me.SelSearchTBox.TabIndex = 1935
        Me.ToolTip1.SetToolTip(Me.SelSearchTBox, "Enter here the selection to Search." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar aquí la selección a Rastrear.")
        '
        'SrchAutoPlay
        '
        Me.SrchAutoPlay.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.SrchAutoPlay.AutoSize = True
        Me.SrchAutoPlay.BackColor = System.Drawing.Color.Black
        Me.SrchAutoPlay.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SrchAutoPlay.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SrchAutoPlay.FlatAppearance.BorderSize = 0
        Me.SrchAutoPlay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SrchAutoPlay.Font = New System.Drawing.Font("Calibri", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SrchAutoPlay.ForeColor = System.Drawing.Color.White
        Me.SrchAutoPlay.Location = New System.Drawing.Point(150, 42)
        Me.SrchAutoPlay.Name = "SrchAutoPlay"
        Me.SrchAutoPlay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SrchAutoPlay.Size = New System.Drawing.Size(12, 11)
        Me.SrchAutoPlay.TabIndex = 1936
        Me.SrchAutoPlay.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.SrchAutoPlay, "Activate AutoPlay." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Activar Poner en Marcha Automático.")
        Me.SrchAutoPlay.UseVisualStyleBackColor = False
        '
        'Go
        '
        Me.Go.BackColor = System.Drawing.Color.Transparent
        Me.Go.BackgroundImage = My.Resources.Resources.hand_point
        Me.Go.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Go.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Go.FlatAppearance.BorderSize = 0
        Me.Go.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Go.Location = New System.Drawing.Point(135, 40)
        Me.Go.Name = "Go"
        Me.Go.Size = New System.Drawing.Size(12, 12)
        Me.Go.TabIndex = 1937
        Me.ToolTip1.SetToolTip(Me.Go, "Search for Selection." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Rastrear la Selección.")
        Me.Go.UseVisualStyleBackColor = False
        '
        'playerframe2
        '
        Me.playerframe2.BackColor = System.Drawing.Color.Silver
        Me.playerframe2.BackgroundImage = My.Resources.Resources.Ph7
        Me.playerframe2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.playerframe2.Cursor = System.Windows.Forms.Cursors.Cross
        Me.playerframe2.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.playerframe2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.playerframe2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Silver
        Me.playerframe2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerframe2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerframe2.ForeColor = System.Drawing.Color.DarkRed
        Me.playerframe2.Location = New System.Drawing.Point(0, 0)
        Me.playerframe2.Name = "playerframe2"
        Me.playerframe2.Size = New System.Drawing.Size(216, 34)
        Me.playerframe2.TabIndex = 1916
        Me.playerframe2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.ToolTip1.SetToolTip(Me.playerframe2, "Click to Hide Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Pelnelia para Ocultar los Controles." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Drag to Move Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Arrastr" & _
                "ar para Mover el Reproductor.")
        Me.playerframe2.UseVisualStyleBackColor = False
        '
        'MinimzPlayer
        '
        Me.MinimzPlayer.BackColor = System.Drawing.Color.Black
        Me.MinimzPlayer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MinimzPlayer.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.MinimzPlayer.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.MinimzPlayer.ForeColor = System.Drawing.Color.Maroon
        Me.MinimzPlayer.Location = New System.Drawing.Point(0, 54)
        Me.MinimzPlayer.Name = "MinimzPlayer"
        Me.MinimzPlayer.Size = New System.Drawing.Size(18, 5)
        Me.MinimzPlayer.TabIndex = 1938
        Me.ToolTip1.SetToolTip(Me.MinimzPlayer, "Minimize Player." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Minimizar Reproductor.")
        Me.MinimzPlayer.UseVisualStyleBackColor = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Title = "Pelnelia"
        '
        'Player2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(216, 60)
        Me.Controls.Add(Me.LabelOpacity)
        Me.Controls.Add(Me.MinimzPlayer)
        Me.Controls.Add(Me.MainRepeat)
        Me.Controls.Add(Me.MainUnRepeater)
        Me.Controls.Add(Me.MainPlay)
        Me.Controls.Add(Me.MainUnpause)
        Me.Controls.Add(Me.MainAddSel)
        Me.Controls.Add(Me.MainFoward)
        Me.Controls.Add(Me.MainReverse)
        Me.Controls.Add(Me.MainStop)
        Me.Controls.Add(Me.MainPause)
        Me.Controls.Add(Me.MesgFont)
        Me.Controls.Add(Me.MesgColor)
        Me.Controls.Add(Me.playerframe2)
        Me.Controls.Add(Me.RaiseVolume)
        Me.Controls.Add(Me.LowerVolume)
        Me.Controls.Add(Me.RaiseVolumeTimer)
        Me.Controls.Add(Me.LowerVolumeTimer)
        Me.Controls.Add(Me.MainTrackBar)
        Me.Controls.Add(Me.SelSearchTBox)
        Me.Controls.Add(Me.Go)
        Me.Controls.Add(Me.SrchAutoPlay)
        Me.Cursor = System.Windows.Forms.Cursors.Cross
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "Player2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PLAYER 2 APP"
        Me.ToolTip1.SetToolTip(Me, "Player 2 Widget Application." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Applicación del Reproductor 2.")
        Me.TransparencyKey = System.Drawing.Color.Black
        CType(Me.MainRepeat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainUnRepeater, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPlay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainUnpause, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainAddSel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainFoward, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainReverse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainPause, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainTrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents MainRepeat As System.Windows.Forms.PictureBox
    Friend WithEvents MainUnRepeater As System.Windows.Forms.PictureBox
    Friend WithEvents MainPlay As System.Windows.Forms.PictureBox
    Friend WithEvents MainUnpause As System.Windows.Forms.PictureBox
    Friend WithEvents MainAddSel As System.Windows.Forms.PictureBox
    Friend WithEvents LabelOpacity As System.Windows.Forms.Label
    Friend WithEvents MainFoward As System.Windows.Forms.PictureBox
    Friend WithEvents MainReverse As System.Windows.Forms.PictureBox
    Friend WithEvents MainStop As System.Windows.Forms.PictureBox
    Friend WithEvents MainPause As System.Windows.Forms.PictureBox
    Friend WithEvents MesgFont As System.Windows.Forms.Button
    Friend WithEvents MesgColor As System.Windows.Forms.Button
    Friend WithEvents playerframe2 As System.Windows.Forms.Button
    Friend WithEvents MainTrackBar As System.Windows.Forms.TrackBar 'Control track of Volume.
    Friend WithEvents SelSearchTBox As System.Windows.Forms.TextBox
    Friend WithEvents SrchAutoPlay As System.Windows.Forms.CheckBox
    Friend WithEvents Go As System.Windows.Forms.Button
    Friend WithEvents RaiseVolume As System.Windows.Forms.Button
    Friend WithEvents RaiseVolumeTimer As System.Windows.Forms.Button
    Friend WithEvents LowerVolumeTimer As System.Windows.Forms.Button
    Friend WithEvents LowerVolume As System.Windows.Forms.Button
    Friend WithEvents MinimzPlayer As System.Windows.Forms.Button
End Class
