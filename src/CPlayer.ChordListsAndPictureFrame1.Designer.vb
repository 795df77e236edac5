Partial Class CPlayer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        CType(Me.plyerPCbox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupUp5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicQuick5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.volumeminzer5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PlayerGroup6.SuspendLayout()
        Me.playergrpcontrls6.SuspendLayout()
        CType(Me.ElimNateAllSelec6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.songsearcherup6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RemoveAllSelec6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.saveplaylist6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.openplaylist6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.backselec6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fowardselec6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Selectlist6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.removeselec6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.playselec6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stopselec6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Unpause6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pause6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.volumeminzer6raiser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.volumeminzer6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Groupdown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.songsearch6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.plyerPCbox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupUp6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicQuick6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PlayerGroup7.SuspendLayout()
        Me.playergrpcontrls7.SuspendLayout()
        CType(Me.ElimNateAllSelec7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.songsearcherup7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RemoveAllSelec7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.saveplaylist7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.openplaylist7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.backselec7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fowardselec7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Selectlist7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.removeselec7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.playselec7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stopselec7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Unpause7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pause7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.volumeminzer7raiser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.volumeminzer7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Groupdown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.songsearch7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.plyerPCbox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupUp7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicQuick7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PlayerGroup8.SuspendLayout()
        Me.playergrpcontrls8.SuspendLayout()
        CType(Me.ElimNateAllSelec8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.songsearcherup8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RemoveAllSelec8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.saveplaylist8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.openplaylist8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fowardselec8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.backselec8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Selectlist8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.removeselec8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.playselec8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stopselec8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Unpause8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pause8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.volumeminzer8raiser, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.volumeminzer8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Groupdown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.songsearch8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.plyerPCbox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicQuick8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupUp8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DesignSoundPanel.SuspendLayout()
        Me.GroupBox37.SuspendLayout()
        Me.GroupBox36.SuspendLayout()
        Me.PlayAllGroupBox.SuspendLayout()
        CType(Me.StartAllCreatePlayers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StopAllCreatePlayers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PlayOptGroupBox.SuspendLayout()
        Me.MuteGroupBox.SuspendLayout()
        CType(Me.CSPanelClosebtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoundMediaTrackBar8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoundMediaTrackBar7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoundMediaTrackBar6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoundMediaTrackBar5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoundMediaTrackBar4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoundMediaTrackBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoundMediaTrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoundMediaTrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoundMediaAdd8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoundMediaAdd7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoundMediaAdd6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoundMediaAdd5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoundMediaAdd4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoundMediaAdd3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoundMediaAdd2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoundMediaAdd1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoundMediaSubtr8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoundMediaSubtr7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoundMediaSubtr6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoundMediaSubtr5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoundMediaSubtr4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoundMediaSubtr3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoundMediaSubtr2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoundMediaSubtr1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoundMediaStop8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoundMediaPlay8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoundMediaStop7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoundMediaPlay7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoundMediaStop6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoundMediaPlay6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoundMediaStop5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoundMediaPlay5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoundMediaStop4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoundMediaPlay4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoundMediaStop3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoundMediaPlay3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoundMediaStop2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoundMediaPlay2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoundMediaStop1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SoundMediaPlay1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PlayYourNamePanel.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RunPlayName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DjPicbox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DjPicbox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DjPicbox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DjPicbox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DjPicbox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DjPicbox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DjPicbox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DjPicbox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayersMainSel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.eightplayerview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MiscMainSel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ConfigMainSel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicturesMainSel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HelpMainSel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MenuStrip2Close, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IconProfSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmChangeSz2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmChangeSz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IconSimpSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayNamePanelAccess, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewPlayNamesPnl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StopIconMoving, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SongFunctionAccessMnu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.playbview8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.playbview7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.playbview6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.playbview5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.playbview4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.playbview3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.playbview2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.playbview1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.twoplayerview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oneplayerview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicWebPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tracksInf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpenMixingIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Functions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewAllFrontPictures, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MovingIcons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LoadAllWebPages, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicContrlsIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CloseCollageM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccessLocationSrc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LocationFuntionsPanel.SuspendLayout()
        CType(Me.searPanelMoveleft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SearchPGroupbox.SuspendLayout()
        Me.TabControl6.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        CType(Me.closeSearchPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.searcPmoveRight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mseUpPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mseDownPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.filesearch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.photosearch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.videosearch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.soundsearch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainPictureChordM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SearchViewsGroupBox.SuspendLayout()
        CType(Me.SrchVidAndSound, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchOptPanelOff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SearchOptPanel.SuspendLayout()
        CType(Me.cmplayer2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmplayer3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmplayer4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmplayer6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmplayer7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmplayer8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainMediaPlayer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmplayer5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmplayer1pno, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip1.Location = New System.Drawing.Point(97, 12)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(202, 24)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        Me.MenuStrip1.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Title = "Pelnelia"
        '
        'ChordsDJList1
        '
        Me.ChordsDJList1.AccessibleDescription = ""
        Me.ChordsDJList1.AllowDrop = True
        Me.ChordsDJList1.BackColor = System.Drawing.Color.Black
        Me.ChordsDJList1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ChordsDJList1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ChordsDJList1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChordsDJList1.ForeColor = System.Drawing.Color.Ivory
        Me.ChordsDJList1.FormattingEnabled = True
        Me.ChordsDJList1.ItemHeight = 15
        Me.ChordsDJList1.Location = New System.Drawing.Point(0, 0)
        Me.ChordsDJList1.Name = "ChordsDJList1"
        Me.ChordsDJList1.Size = New System.Drawing.Size(363, 287)
        Me.ChordsDJList1.Sorted = True
        Me.ChordsDJList1.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.ChordsDJList1, "Drag to desired location." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Arrastrar a la localidad deseada.")
        '
        'ChordsDJList2
        '
        Me.ChordsDJList2.AllowDrop = True
        Me.ChordsDJList2.BackColor = System.Drawing.Color.Black
        Me.ChordsDJList2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ChordsDJList2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChordsDJList2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChordsDJList2.ForeColor = System.Drawing.Color.Ivory
        Me.ChordsDJList2.FormattingEnabled = True
        Me.ChordsDJList2.ItemHeight = 19
        Me.ChordsDJList2.Location = New System.Drawing.Point(88, 379)
        Me.ChordsDJList2.Name = "ChordsDJList2"
        Me.ChordsDJList2.Size = New System.Drawing.Size(8, 230)
        Me.ChordsDJList2.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.ChordsDJList2, "Enter selections here." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Selecciones Aquí." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & "Players List 2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Listado de selecciones 2.")
        Me.ChordsDJList2.Visible = False
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.Title = "Pelnelia"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'Timer3
        '
        Me.Timer3.Interval = 1000
        '
        'ChordsDJList3
        '
        Me.ChordsDJList3.AllowDrop = True
        Me.ChordsDJList3.BackColor = System.Drawing.Color.Black
        Me.ChordsDJList3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ChordsDJList3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChordsDJList3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChordsDJList3.ForeColor = System.Drawing.Color.Ivory
        Me.ChordsDJList3.FormattingEnabled = True
        Me.ChordsDJList3.ItemHeight = 19
        Me.ChordsDJList3.Location = New System.Drawing.Point(132, 338)
        Me.ChordsDJList3.Name = "ChordsDJList3"
        Me.ChordsDJList3.Size = New System.Drawing.Size(8, 230)
        Me.ChordsDJList3.TabIndex = 448
        Me.ToolTip1.SetToolTip(Me.ChordsDJList3, "Enter selections here." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Selecciones Aquí." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & "Players List 3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Listado de selecciones 3.")
        Me.ChordsDJList3.Visible = False
        '
        'ChordsDJList7
        '
        Me.ChordsDJList7.AllowDrop = True
        Me.ChordsDJList7.BackColor = System.Drawing.Color.Black
        Me.ChordsDJList7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ChordsDJList7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChordsDJList7.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChordsDJList7.ForeColor = System.Drawing.Color.Ivory
        Me.ChordsDJList7.FormattingEnabled = True
        Me.ChordsDJList7.ItemHeight = 19
        Me.ChordsDJList7.Location = New System.Drawing.Point(302, 176)
        Me.ChordsDJList7.Name = "ChordsDJList7"
        Me.ChordsDJList7.Size = New System.Drawing.Size(0, 230)
        Me.ChordsDJList7.TabIndex = 454
        Me.ToolTip1.SetToolTip(Me.ChordsDJList7, "Enter selections here." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Selecciones Aquí." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & "Players List 7." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Listado de selecciones 7.")
        Me.ChordsDJList7.Visible = False
        '
        'ChordsDJList6
        '
        Me.ChordsDJList6.AllowDrop = True
        Me.ChordsDJList6.BackColor = System.Drawing.Color.Black
        Me.ChordsDJList6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ChordsDJList6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChordsDJList6.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChordsDJList6.ForeColor = System.Drawing.Color.Ivory
        Me.ChordsDJList6.FormattingEnabled = True
        Me.ChordsDJList6.ItemHeight = 19
        Me.ChordsDJList6.Location = New System.Drawing.Point(258, 216)
        Me.ChordsDJList6.Name = "ChordsDJList6"
        Me.ChordsDJList6.Size = New System.Drawing.Size(8, 230)
        Me.ChordsDJList6.TabIndex = 452
        Me.ToolTip1.SetToolTip(Me.ChordsDJList6, "Enter selections here." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Selecciones Aquí." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & "Players List 6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Listado de selecciones 6.")
        Me.ChordsDJList6.Visible = False
        '
        'ChordsDJList5
        '
        Me.ChordsDJList5.AllowDrop = True
        Me.ChordsDJList5.BackColor = System.Drawing.Color.Black
        Me.ChordsDJList5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ChordsDJList5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChordsDJList5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChordsDJList5.ForeColor = System.Drawing.Color.Ivory
        Me.ChordsDJList5.FormattingEnabled = True
        Me.ChordsDJList5.ItemHeight = 19
        Me.ChordsDJList5.Location = New System.Drawing.Point(214, 257)
        Me.ChordsDJList5.Name = "ChordsDJList5"
        Me.ChordsDJList5.Size = New System.Drawing.Size(8, 230)
        Me.ChordsDJList5.TabIndex = 451
        Me.ToolTip1.SetToolTip(Me.ChordsDJList5, "Enter selections here." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Selecciones Aquí." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & _
                Global.Microsoft.VisualBasic.ChrW(10) & "Players List 5." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Listado de selecciones 5.")
        Me.ChordsDJList5.Visible = False
        '
        'OpenFileDialog3
        '
        Me.OpenFileDialog3.Title = "Pelnelia"
        '
        'OpenFileDialog4
        '
        Me.OpenFileDialog4.Title = "Pelnelia"
        '
        'OpenFileDialog5
        '
        Me.OpenFileDialog5.Title = "Pelnelia"
        '
        'OpenFileDialog6
        '
        Me.OpenFileDialog6.Title = "Pelnelia"
        '
        'Timer4
        '
        Me.Timer4.Interval = 1000
        '
        'Timer5
        '
        Me.Timer5.Interval = 1000
        '
        'Timer6
        '
        Me.Timer6.Interval = 1000
        '
        'Timer7
        '
        Me.Timer7.Interval = 1000
        '
        'playerA
        '
        Me.playerA.BackColor = System.Drawing.Color.Black
        Me.playerA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerA.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerA.ForeColor = System.Drawing.Color.White
        Me.playerA.Location = New System.Drawing.Point(44, 354)
        Me.playerA.Name = "playerA"
        Me.playerA.Size = New System.Drawing.Size(119, 36)
        Me.playerA.TabIndex = 1043
        Me.playerA.Text = "Player A" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reproductor A" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.playerA.UseVisualStyleBackColor = False
        Me.playerA.Visible = False
        '
        'playerB
        '
        Me.playerB.BackColor = System.Drawing.Color.Black
        Me.playerB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerB.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerB.ForeColor = System.Drawing.Color.White
        Me.playerB.Location = New System.Drawing.Point(272, 354)
        Me.playerB.Name = "playerB"
        Me.playerB.Size = New System.Drawing.Size(119, 36)
        Me.playerB.TabIndex = 1044
        Me.playerB.Text = "Player B" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reproductor B"
        Me.playerB.UseVisualStyleBackColor = False
        Me.playerB.Visible = False
        '
        'playerC
        '
        Me.playerC.BackColor = System.Drawing.Color.Black
        Me.playerC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerC.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerC.ForeColor = System.Drawing.Color.White
        Me.playerC.Location = New System.Drawing.Point(486, 354)
        Me.playerC.Name = "playerC"
        Me.playerC.Size = New System.Drawing.Size(119, 36)
        Me.playerC.TabIndex = 1045
        Me.playerC.Text = "Player C" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reproductor C"
        Me.playerC.UseVisualStyleBackColor = False
        Me.playerC.Visible = False
        '
        'playerD
        '
        Me.playerD.BackColor = System.Drawing.Color.Black
        Me.playerD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.playerD.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.playerD.ForeColor = System.Drawing.Color.White
        Me.playerD.Location = New System.Drawing.Point(704, 352)
        Me.playerD.Name = "playerD"
        Me.playerD.Size = New System.Drawing.Size(119, 36)
        Me.playerD.TabIndex = 1046
        Me.playerD.Text = "Player D" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reproductor D"
        Me.playerD.UseVisualStyleBackColor = False
        Me.playerD.Visible = False
        '
        'Timer8
        '
        Me.Timer8.Interval = 1000
        '
        'Timer9
        '
        Me.Timer9.Interval = 1000
        '
        'Timer10
        '
        Me.Timer10.Interval = 1000
        '
        'Timer11
        '
        Me.Timer11.Interval = 1000
        '
        'Timer12
        '
        Me.Timer12.Interval = 1000
        '
        'WebAndPicturesPanel
        '
        Me.WebAndPicturesPanel.BackColor = System.Drawing.Color.Black
        Me.WebAndPicturesPanel.BackgroundImage = My.Resources.Resources.Ph7
        Me.WebAndPicturesPanel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.WebAndPicturesPanel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.WebAndPicturesPanel.Controls.Add(Me.TabControl8b)
        Me.WebAndPicturesPanel.Controls.Add(Me.Button9)
        Me.WebAndPicturesPanel.Location = New System.Drawing.Point(0, 25)
        Me.WebAndPicturesPanel.Name = "WebAndPicturesPanel"
        Me.WebAndPicturesPanel.Size = New System.Drawing.Size(0, 605)
        Me.WebAndPicturesPanel.TabIndex = 1120
        Me.ToolTip2.SetToolTip(Me.WebAndPicturesPanel, "Pictures / Widgets / Texts Selections Configurations." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Configuraciones de las Selecciones " & _
                "de Fotografías /" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Widgets / Textos.")
        Me.WebAndPicturesPanel.Visible = False
        '
        'TabControl8b
        '
        Me.TabControl8b.Controls.Add(Me.TabPage26)
        Me.TabControl8b.Controls.Add(Me.TabPage27)
        Me.TabControl8b.Controls.Add(Me.TabPage40)
        Me.TabControl8b.Controls.Add(Me.TabPage30)
        Me.TabControl8b.Location = New System.Drawing.Point(1, 3)
        Me.TabControl8b.Name = "TabControl8b"
        Me.TabControl8b.SelectedIndex = 0
        Me.TabControl8b.Size = New System.Drawing.Size(862, 597)
        Me.TabControl8b.TabIndex = 1490
        Me.ToolTip1.SetToolTip(Me.TabControl8b, "Picture Selections Configurations." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Configuraciones de las Selecciones de Fotografías.")
        '
        'TabPage26
        '
        Me.TabPage26.BackColor = System.Drawing.Color.Black
        Me.TabPage26.Controls.Add(Me.Label1046)
        Me.TabPage26.Controls.Add(Me.Button10)
        Me.TabPage26.Controls.Add(Me.JunkPanelforWebPics)
        Me.TabPage26.Controls.Add(Me.GroupBox10)
        Me.TabPage26.Controls.Add(Me.GroupBox9)
        Me.TabPage26.Controls.Add(Me.GroupBox8)
        Me.TabPage26.Controls.Add(Me.GroupBox6)
        Me.TabPage26.Controls.Add(Me.GroupBox5)
        Me.TabPage26.Controls.Add(Me.GroupBox3)
        Me.TabPage26.Controls.Add(Me.GroupBox2)
        Me.TabPage26.Controls.Add(Me.GroupBox7)
        Me.TabPage26.Controls.Add(Me.TabControl10)
        Me.TabPage26.ForeColor = System.Drawing.Color.White
        Me.TabPage26.Location = New System.Drawing.Point(4, 22)
        Me.TabPage26.Name = "TabPage26"
        Me.TabPage26.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage26.Size = New System.Drawing.Size(854, 571)
        Me.TabPage26.TabIndex = 0
        Me.TabPage26.Text = "Main Pictures Lists Options"
        '
        'Label1046
        '
        Me.Label1046.AutoSize = True
        Me.Label1046.BackColor = System.Drawing.Color.SaddleBrown
        Me.Label1046.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1046.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1046.ForeColor = System.Drawing.Color.White
        Me.Label1046.Location = New System.Drawing.Point(263, 11)
        Me.Label1046.Name = "Label1046"
        Me.Label1046.Size = New System.Drawing.Size(323, 18)
        Me.Label1046.TabIndex = 1747
        Me.Label1046.Text = "MAIN FRONT PICTURES PLAYLIST CENTER"
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(0, 19)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(868, 1)
        Me.Button10.TabIndex = 1746
        Me.Button10.Text = "Button10"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'JunkPanelforWebPics
        '
        Me.JunkPanelforWebPics.Controls.Add(Me.TransitionList)
        Me.JunkPanelforWebPics.Controls.Add(Me.CompOp5)
        Me.JunkPanelforWebPics.Controls.Add(Me.CompOp6)
        Me.JunkPanelforWebPics.Controls.Add(Me.CompOp3)
        Me.JunkPanelforWebPics.Controls.Add(Me.SongTransits2)
        Me.JunkPanelforWebPics.Controls.Add(Me.SongTransits)
        Me.JunkPanelforWebPics.Controls.Add(Me.timerSelect1)
        Me.JunkPanelforWebPics.Controls.Add(Me.fake2)
        Me.JunkPanelforWebPics.Controls.Add(Me.TimeBox)
        Me.JunkPanelforWebPics.Controls.Add(Me.userslideqty)
        Me.JunkPanelforWebPics.Controls.Add(Me.fake3)
        Me.JunkPanelforWebPics.Controls.Add(Me.fake)
        Me.JunkPanelforWebPics.Controls.Add(Me.PicBox1)
        Me.JunkPanelforWebPics.Controls.Add(Me.fake4)
        Me.JunkPanelforWebPics.Controls.Add(Me.TextBox1)
        Me.JunkPanelforWebPics.Location = New System.Drawing.Point(9, 11)
        Me.JunkPanelforWebPics.Name = "JunkPanelforWebPics"
        Me.JunkPanelforWebPics.Size = New System.Drawing.Size(0, 0)
        Me.JunkPanelforWebPics.TabIndex = 1745
        '
        'TransitionList
        '
        Me.TransitionList.AccessibleDescription = ""
        Me.TransitionList.AllowDrop = True
        Me.TransitionList.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.TransitionList.BackColor = System.Drawing.Color.LightSlateGray
        Me.TransitionList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TransitionList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TransitionList.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransitionList.ForeColor = System.Drawing.Color.White
        Me.TransitionList.FormattingEnabled = True
        Me.TransitionList.Location = New System.Drawing.Point(-71, -3)
        Me.TransitionList.Name = "TransitionList"
        Me.TransitionList.Size = New System.Drawing.Size(119, 15)
        Me.TransitionList.TabIndex = 1744
        Me.TransitionList.Visible = False
        '
        'CompOp5
        '
        Me.CompOp5.AutoSize = True
        Me.CompOp5.BackColor = System.Drawing.Color.Black
        Me.CompOp5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CompOp5.ForeColor = System.Drawing.Color.White
        Me.CompOp5.Location = New System.Drawing.Point(394, 15)
        Me.CompOp5.Name = "CompOp5"
        Me.CompOp5.Size = New System.Drawing.Size(13, 12)
        Me.CompOp5.TabIndex = 1424
        Me.CompOp5.UseVisualStyleBackColor = False
        Me.CompOp5.Visible = False
        '
        'CompOp6
        '
        Me.CompOp6.AutoSize = True
        Me.CompOp6.BackColor = System.Drawing.Color.Black
        Me.CompOp6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CompOp6.ForeColor = System.Drawing.Color.White
        Me.CompOp6.Location = New System.Drawing.Point(409, 15)
        Me.CompOp6.Name = "CompOp6"
        Me.CompOp6.Size = New System.Drawing.Size(13, 12)
        Me.CompOp6.TabIndex = 1440
        Me.CompOp6.UseVisualStyleBackColor = False
        Me.CompOp6.Visible = False
        '
        'CompOp3
        '
        Me.CompOp3.AutoSize = True
        Me.CompOp3.BackColor = System.Drawing.Color.Black
        Me.CompOp3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CompOp3.ForeColor = System.Drawing.Color.White
        Me.CompOp3.Location = New System.Drawing.Point(39, 14)
        Me.CompOp3.Name = "CompOp3"
        Me.CompOp3.Size = New System.Drawing.Size(13, 12)
        Me.CompOp3.TabIndex = 1429
        Me.CompOp3.UseVisualStyleBackColor = False
        Me.CompOp3.Visible = False
        '
        'SongTransits2
        '
        Me.SongTransits2.AutoCompleteCustomSource.AddRange(New String() {"A", "B", "C", "D", "E", "F", "G"})
        Me.SongTransits2.Font = New System.Drawing.Font("Microsoft Sans Serif", 3.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SongTransits2.Location = New System.Drawing.Point(25, 14)
        Me.SongTransits2.Multiline = True
        Me.SongTransits2.Name = "SongTransits2"
        Me.SongTransits2.ReadOnly = True
        Me.SongTransits2.Size = New System.Drawing.Size(11, 10)
        Me.SongTransits2.TabIndex = 1741
        Me.SongTransits2.Visible = False
        '
        'SongTransits
        '
        Me.SongTransits.AutoCompleteCustomSource.AddRange(New String() {"A", "B", "C", "D", "E", "F", "G"})
        Me.SongTransits.Location = New System.Drawing.Point(11, 14)
        Me.SongTransits.Multiline = True
        Me.SongTransits.Name = "SongTransits"
        Me.SongTransits.ReadOnly = True
        Me.SongTransits.Size = New System.Drawing.Size(10, 10)
        Me.SongTransits.TabIndex = 1593
        Me.SongTransits.Visible = False
        '
        'timerSelect1
        '
        Me.timerSelect1.BackColor = System.Drawing.Color.Transparent
        Me.timerSelect1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.timerSelect1.Image = My.Resources.Resources.clock
        Me.timerSelect1.Location = New System.Drawing.Point(372, 16)
        Me.timerSelect1.Name = "timerSelect1"
        Me.timerSelect1.Size = New System.Drawing.Size(12, 10)
        Me.timerSelect1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.timerSelect1.TabIndex = 1423
        Me.timerSelect1.TabStop = False
        Me.timerSelect1.Visible = False
        '
        'fake2
        '
        Me.fake2.AutoEllipsis = True
        Me.fake2.AutoSize = True
        Me.fake2.BackColor = System.Drawing.Color.Transparent
        Me.fake2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fake2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.fake2.Font = New System.Drawing.Font("Candara", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fake2.ForeColor = System.Drawing.Color.DarkKhaki
        Me.fake2.Location = New System.Drawing.Point(521, 13)
        Me.fake2.Name = "fake2"
        Me.fake2.Size = New System.Drawing.Size(27, 13)
        Me.fake2.TabIndex = 1425
        Me.fake2.Text = "M.SS"
        Me.fake2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.fake2.Visible = False
        '
        'TimeBox
        '
        Me.TimeBox.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TimeBox.Image = My.Resources.Resources.clock
        Me.TimeBox.Location = New System.Drawing.Point(425, 15)
        Me.TimeBox.Name = "TimeBox"
        Me.TimeBox.Size = New System.Drawing.Size(10, 10)
        Me.TimeBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.TimeBox.TabIndex = 1247
        Me.TimeBox.TabStop = False
        Me.TimeBox.Visible = False
        '
        'userslideqty
        '
        Me.userslideqty.AutoCompleteCustomSource.AddRange(New String() {"A", "B", "C", "D", "E", "F", "G"})
        Me.userslideqty.Font = New System.Drawing.Font("Microsoft Sans Serif", 3.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.userslideqty.Location = New System.Drawing.Point(180, 14)
        Me.userslideqty.Multiline = True
        Me.userslideqty.Name = "userslideqty"
        Me.userslideqty.ReadOnly = True
        Me.userslideqty.Size = New System.Drawing.Size(58, 10)
        Me.userslideqty.TabIndex = 1743
        Me.userslideqty.Visible = False
        '
        'fake3
        '
        Me.fake3.AutoEllipsis = True
        Me.fake3.AutoSize = True
        Me.fake3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fake3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.fake3.Font = New System.Drawing.Font("Candara", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fake3.ForeColor = System.Drawing.Color.White
        Me.fake3.Location = New System.Drawing.Point(447, 11)
        Me.fake3.Name = "fake3"
        Me.fake3.Size = New System.Drawing.Size(34, 16)
        Me.fake3.TabIndex = 1246
        Me.fake3.Text = "M.SS"
        Me.fake3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.fake3.Visible = False
        '
        'fake
        '
        Me.fake.AutoEllipsis = True
        Me.fake.AutoSize = True
        Me.fake.BackColor = System.Drawing.Color.Transparent
        Me.fake.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fake.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.fake.Font = New System.Drawing.Font("Candara", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fake.ForeColor = System.Drawing.Color.White
        Me.fake.Location = New System.Drawing.Point(551, 12)
        Me.fake.Name = "fake"
        Me.fake.Size = New System.Drawing.Size(34, 16)
        Me.fake.TabIndex = 1424
        Me.fake.Text = "M.SS"
        Me.fake.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.fake.Visible = False
        '
        'PicBox1
        '
        Me.PicBox1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.PicBox1.Font = New System.Drawing.Font("Calibri", 3.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicBox1.Location = New System.Drawing.Point(113, 12)
        Me.PicBox1.Name = "PicBox1"
        Me.PicBox1.ReadOnly = True
        Me.PicBox1.Size = New System.Drawing.Size(58, 14)
        Me.PicBox1.TabIndex = 1451
        Me.PicBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.PicBox1.Visible = False
        '
        'fake4
        '
        Me.fake4.AutoEllipsis = True
        Me.fake4.AutoSize = True
        Me.fake4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fake4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.fake4.Font = New System.Drawing.Font("Candara", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fake4.ForeColor = System.Drawing.Color.DarkKhaki
        Me.fake4.Location = New System.Drawing.Point(488, 13)
        Me.fake4.Name = "fake4"
        Me.fake4.Size = New System.Drawing.Size(27, 13)
        Me.fake4.TabIndex = 1245
        Me.fake4.Text = "M.SS"
        Me.fake4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.fake4.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox1.Font = New System.Drawing.Font("Calibri", 3.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(60, 12)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(49, 14)
        Me.TextBox1.TabIndex = 1555
        Me.TextBox1.Visible = False
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.PicReduc1)
        Me.GroupBox10.Controls.Add(Me.PicBoxNormal1)
        Me.GroupBox10.Controls.Add(Me.PicChngeSel1)
        Me.GroupBox10.Controls.Add(Me.PicListTime1)
        Me.GroupBox10.Controls.Add(Me.PicListFont1)
        Me.GroupBox10.Controls.Add(Me.PictureListBox1)
        Me.GroupBox10.Controls.Add(Me.PiclistboxLbQty1)
        Me.GroupBox10.Controls.Add(Me.Label957)
        Me.GroupBox10.Controls.Add(Me.PicSelSave1)
        Me.GroupBox10.Controls.Add(Me.Label958)
        Me.GroupBox10.Controls.Add(Me.savePiclist1)
        Me.GroupBox10.Controls.Add(Me.Label959)
        Me.GroupBox10.Controls.Add(Me.Label960)
        Me.GroupBox10.Controls.Add(Me.Label962)
        Me.GroupBox10.Controls.Add(Me.Label963)
        Me.GroupBox10.Controls.Add(Me.Label961)
        Me.GroupBox10.Controls.Add(Me.PicSeladd1)
        Me.GroupBox10.Controls.Add(Me.PicSelSubtr1)
        Me.GroupBox10.Controls.Add(Me.SavedPicList1)
        Me.GroupBox10.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.GroupBox10.ForeColor = System.Drawing.Color.White
        Me.GroupBox10.Location = New System.Drawing.Point(4, 35)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(845, 51)
        Me.GroupBox10.TabIndex = 1665
        Me.GroupBox10.TabStop = False
        Me.ToolTip2.SetToolTip(Me.GroupBox10, "Picture options  for Frame 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Opciones de fotografías para el Cuadro " & _
                "1.")
        '
        'PicReduc1
        '
        Me.PicReduc1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicReduc1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicReduc1.FlatAppearance.BorderSize = 0
        Me.PicReduc1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicReduc1.Image = My.Resources.Resources.arrow_left
        Me.PicReduc1.Location = New System.Drawing.Point(817, 18)
        Me.PicReduc1.Name = "PicReduc1"
        Me.PicReduc1.Size = New System.Drawing.Size(18, 18)
        Me.PicReduc1.TabIndex = 1652
        Me.ToolTip2.SetToolTip(Me.PicReduc1, "View the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Visualizar los Controles de los Cuadros de las Fotografías.")
        Me.PicReduc1.UseVisualStyleBackColor = True
        '
        'PicBoxNormal1
        '
        Me.PicBoxNormal1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicBoxNormal1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicBoxNormal1.FlatAppearance.BorderSize = 0
        Me.PicBoxNormal1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicBoxNormal1.Image = My.Resources.Resources.arrow_right
        Me.PicBoxNormal1.Location = New System.Drawing.Point(817, 18)
        Me.PicBoxNormal1.Name = "PicBoxNormal1"
        Me.PicBoxNormal1.Size = New System.Drawing.Size(18, 18)
        Me.PicBoxNormal1.TabIndex = 1651
        Me.ToolTip2.SetToolTip(Me.PicBoxNormal1, "Hide the Picture Frame Controls." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ocultar los Controles de los Cuadros de las Fotografías.")
        Me.PicBoxNormal1.UseVisualStyleBackColor = True
        Me.PicBoxNormal1.Visible = False
        '
        'PicChngeSel1
        '
        Me.PicChngeSel1.AutoSize = True
        Me.PicChngeSel1.Enabled = False
        Me.PicChngeSel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicChngeSel1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PicChngeSel1.Location = New System.Drawing.Point(6, 19)
        Me.PicChngeSel1.Name = "PicChngeSel1"
        Me.PicChngeSel1.Size = New System.Drawing.Size(52, 17)
        Me.PicChngeSel1.TabIndex = 23
        Me.PicChngeSel1.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13)
        Me.ToolTip2.SetToolTip(Me.PicChngeSel1, "Seleccionar.")
        Me.PicChngeSel1.UseVisualStyleBackColor = True
        '
        'PicListTime1
        '
        Me.PicListTime1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListTime1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicListTime1.Location = New System.Drawing.Point(58, 18)
        Me.PicListTime1.MaxLength = 4
        Me.PicListTime1.Name = "PicListTime1"
        Me.PicListTime1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PicListTime1.Size = New System.Drawing.Size(MOUSEEVENTF_MIDDLEDOWN, 20)
        Me.PicListTime1.TabIndex = 89
        Me.PicListTime1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip2.SetToolTip(Me.PicListTime1, "Sequencia del tiempo.")
        '
        'PicListFont1
        '
        Me.PicListFont1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicListFont1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicListFont1.FlatAppearance.BorderSize = 0
        Me.PicListFont1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicListFont1.Image = My.Resources.Resources.font
        Me.PicListFont1.Location = New System.Drawing.Point(143, 20)
        Me.PicListFont1.Name = "PicListFont1"
        Me.PicListFont1.Size = New System.Drawing.Size(15, 15)
        Me.PicListFont1.TabIndex = 77
        Me.ToolTip2.SetToolTip(Me.PicListFont1, "Tamaño y estilo de la letra" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "del listado de selecciones.")
        Me.PicListFont1.UseVisualStyleBackColor = True
        '
        'PictureListBox1
        '
        Me.PictureListBox1.AllowDrop = True
        Me.PictureListBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureListBox1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PictureListBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureListBox1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PictureListBox1.FormattingEnabled = True
        Me.PictureListBox1.Location = New System.Drawing.Point(206, 14)
        Me.PictureListBox1.Name = "PictureListBox1"
        Me.PictureListBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PictureListBox1.Size = New System.Drawing.Size(608, 28)
        Me.PictureListBox1.TabIndex = 1627
        Me.ToolTip2.SetToolTip(Me.PictureListBox1, "Enter Picture Selections." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Entrar Selecciones de fotografías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) _
                    & "Viewed on Picture Frame 1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se visualizarán en el cuadro de fotografía 1.")
        '
        'PiclistboxLbQty1
        '
        Me.PiclistboxLbQty1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PiclistboxLbQty1.AutoSize = True
        Me.PiclistboxLbQty1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PiclistboxLbQty1.Location = New System.Drawing.Point(409, 21)
        Me.PiclistboxLbQty1.Name = "PiclistboxLbQty1"
        Me.PiclistboxLbQty1.Size = New System.Drawing.Size(10, 12)
        Me.PiclistboxLbQty1.TabIndex = 102
        Me.PiclistboxLbQty1.Text = "0"
        Me.ToolTip2.SetToolTip(Me.PiclistboxLbQty1, "Selections Quantity." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "Cantidad de selecciones.")
        '
        'Label957
        '
        Me.Label957.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label957.AutoSize = True
        Me.Label957.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label957.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label957.Location = New System.Drawing.Point(685, 22)
        Me.Label957.Name = "Label957"
        Me.Label957.Size = New System.Drawing.Size(48, 13)
        Me.Label957.TabIndex = 1650
        Me.Label957.Text = "Save List"
        '
        'PicSelSave1
        '
        Me.PicSelSave1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSelSave1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSelSave1.FlatAppearance.BorderSize = 0
        Me.PicSelSave1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSelSave1.Image = My.Resources.Resources.drive_disk
        Me.PicSelSave1.Location = New System.Drawing.Point(580, 20)
        Me.PicSelSave1.Name = "PicSelSave1"
        Me.PicSelSave1.Size = New System.Drawing.Size(15, 15)
        Me.PicSelSave1.TabIndex = 31
        Me.ToolTip2.SetToolTip(Me.PicSelSave1, "Guardar Selección.")
        Me.PicSelSave1.UseVisualStyleBackColor = True
        '
        'Label958
        '
        Me.Label958.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label958.AutoSize = True
        Me.Label958.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label958.ForeColor = System.Drawing.Color.White
        Me.Label958.Location = New System.Drawing.Point(93, 22)
        Me.Label958.Name = "Label958"
        Me.Label958.Size = New System.Drawing.Size(38, 13)
        Me.Label958.TabIndex = 1610
        Me.Label958.Text = "Timing"
        '
        'savePiclist1
        '
        Me.savePiclist1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.savePiclist1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.savePiclist1.FlatAppearance.BorderSize = 0
        Me.savePiclist1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.savePiclist1.Image = My.Resources.Resources.page_save
        Me.savePiclist1.Location = New System.Drawing.Point(667, 20)
        Me.savePiclist1.Name = "savePiclist1"
        Me.savePiclist1.Size = New System.Drawing.Size(15, 15)
        Me.savePiclist1.TabIndex = 58
        Me.ToolTip2.SetToolTip(Me.savePiclist1, "Guardar el listado de selecciones.")
        Me.savePiclist1.UseVisualStyleBackColor = True
        '
        'Label959
        '
        Me.Label959.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label959.AutoSize = True
        Me.Label959.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label959.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label959.Location = New System.Drawing.Point(482, 22)
        Me.Label959.Name = "Label959"
        Me.Label959.Size = New System.Drawing.Size(25, 13)
        Me.Label959.TabIndex = 97
        Me.Label959.Text = "Add"
        '
        'Label960
        '
        Me.Label960.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label960.AutoSize = True
        Me.Label960.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label960.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label960.Location = New System.Drawing.Point(533, 22)
        Me.Label960.Name = "Label960"
        Me.Label960.Size = New System.Drawing.Size(45, 13)
        Me.Label960.TabIndex = 1596
        Me.Label960.Text = "Remove"
        '
        'Label962
        '
        Me.Label962.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label962.AutoSize = True
        Me.Label962.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label962.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label962.Location = New System.Drawing.Point(598, 22)
        Me.Label962.Name = "Label962"
        Me.Label962.Size = New System.Drawing.Size(65, 13)
        Me.Label962.TabIndex = 67
        Me.Label962.Text = "Save Picture"
        '
        'Label963
        '
        Me.Label963.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label963.AutoSize = True
        Me.Label963.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label963.Location = New System.Drawing.Point(754, 22)
        Me.Label963.Name = "Label963"
        Me.Label963.Size = New System.Drawing.Size(49, 13)
        Me.Label963.TabIndex = 1628
        Me.Label963.Text = "Load List"
        '
        'Label961
        '
        Me.Label961.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label961.AutoSize = True
        Me.Label961.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label961.Location = New System.Drawing.Point(158, 22)
        Me.Label961.Name = "Label961"
        Me.Label961.Size = New System.Drawing.Size(48, 13)
        Me.Label961.TabIndex = 86
        Me.Label961.Text = "Font Size" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'PicSeladd1
        '
        Me.PicSeladd1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PicSeladd1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicSeladd1.FlatAppearance.BorderSize = 0
        Me.PicSeladd1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PicSeladd1.Image = My.Resources.Resources.add
        Me.PicSeladd1.Location = New System.Drawing.Point(462, 18)
        Me.PicSeladd1.Name = "PicSeladd1"
        Me.PicSeladd1.Size = New System.Drawing.Size(18, 18)
    End Sub

End Class
