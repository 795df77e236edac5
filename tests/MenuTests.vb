Imports System.Drawing

' Menu, the program's opening screen, through Menu's own handlers, as the program joins them.
Public Class MenuTests
    Private Shared ReadOnly Property Menu As Global.PELNELIA.Menu
        Get
            Return Global.PELNELIA.My.MyProject.Forms.Menu
        End Get
    End Property

    Private Shared ReadOnly Property CPlayer As Global.PELNELIA.CPlayer
        Get
            Return Global.PELNELIA.My.MyProject.Forms.CPlayer
        End Get
    End Property

    ' A real picture of the given size. Its name has no picture extension: Mono's file dialog
    ' can hang when it is closed while it still makes thumbnails of the pictures it lists.
    Private Shared Function MakePicture(ByVal name As String, ByVal w As Integer, ByVal h As Integer) As String
        Dim p = Path.Combine(Ui.Scratch, "pictures", name)
        Directory.CreateDirectory(Path.GetDirectoryName(p))
        Using b As New Bitmap(w, h)
            b.SetPixel(1, 1, Color.Red)
            b.Save(p, Imaging.ImageFormat.Png)
        End Using
        Return p
    End Function

    ' CPlayer open and shown, as the menu leaves it.
    Private Shared Sub OpenCPlayer()
        Menu.Show()
        If Not CPlayer.Visible Then Ui.Raise(Menu.DoorUnlock, "Click")
    End Sub

    ' Collage II's layout and the patterns collage hide CPlayer's players and lists, collapse its
    ' player groups and check its picture selectors. Their states are kept here, with CPlayer
    ' loaded and then hidden for the choice to show it; the action returned puts them back.
    Private Shared Function KeepCPlayerLayout() As Action
        OpenCPlayer()
        Dim parts = {"cmplayer", "ChordsDJList", "PlayerGroup", "DjPicbox"}.SelectMany(Function(n) Enumerable.Range(1, 8).Select(Function(i) CPlayer.Controls.Find(n & i, True)(0))).Append(CPlayer.GlobalfunctionsPanel).ToArray()
        Dim boxes = {"ActivarSelectores1", "ActivarSelectores2", "RandomPicMvmnts1", "RandomPicMvmnts2", "FrontSelecAll1", "FrontSelecAll2", "FrontPicTimActAll", "FrontPicTimActAll2",
                     "ExternalSelecAll1", "ExternalSelecAll2", "ExternalPicSyncChk", "MainPicTimmingSel", "MainPicRandomChk"}.Concat(
                    {"PicChngeSel", "FrontSelect", "FrontPicTimAct", "ExternPicSelect"}.SelectMany(Function(n) Enumerable.Range(1, 16).Select(Function(i) n & i))).SelectMany(Function(n) CPlayer.Controls.Find(n, True)).OfType(Of CheckBox)().ToArray()
        Dim bounds = parts.Select(Function(c) c.Bounds).ToArray(), shown = parts.Select(Function(c) c.Visible).ToArray()
        Dim states = boxes.Select(Function(b) b.CheckState).ToArray()
        CPlayer.Hide()
        Return Sub()
                   ' Twice, as a select-all box clears the boxes it selects.
                   For pass = 1 To 2
                       For i = 0 To boxes.Length - 1 : boxes(i).CheckState = states(i) : Next
                   Next
                   For i = 0 To parts.Length - 1
                       parts(i).Bounds = bounds(i)
                       parts(i).Visible = shown(i)
                   Next
                   Menu.WindowState = FormWindowState.Normal
               End Sub
    End Function

    <Fact>
    Public Sub AccessCMdiaShowsLoadScreenAndCPlayerAndLocksTheLayoutButtons()
        Ui.Run(Sub()
                   Menu.Show()
                   ' The load screen's own 500 ms timer closes it at any message pumped while the
                   ' click runs, once an earlier test has marked the setting "Loaded"; the test
                   ' raises that tick itself below.
                   Dim load = Global.PELNELIA.My.MyProject.Forms.LoadScreen
                   load.Timer1.Enabled = False
                   Ui.Raise(Menu.AccessCMdia, "Click")
                   Assert.True(load.Visible)
                   Assert.True(CPlayer.Visible)
                   Assert.Equal(1.0, Menu.Opacity)
                   For Each b As Control In {Menu.AccessCMdia, Menu.DJWizard, Menu.oneplayer, Menu.twoplayers1, Menu.twoplayers2,
                                             Menu.eightplayers1, Menu.eightplayers2, Menu.eightplayers3, Menu.eightplayers4}
                       Assert.False(b.Enabled, b.Name)
                   Next
                   ' CPlayer's Load marks the setting "Loaded" (when an earlier test loaded it, the mark
                   ' may have been cleared since); the next tick closes the load screen.
                   Global.PELNELIA.My.MySettings.Default.LoadScreen = "Loaded"
                   Ui.Raise(load.Timer1, "Tick")
                   Assert.False(load.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub EightPlayersFillsAllEightListsFromTheThreeFoldersAndStartsPlayer1()
        Ui.Run(Sub()
                   Ui.UserFolders()
                   Directory.CreateDirectory("C:\CmMusic")
                   Dim c = Path.GetFullPath(Path.Combine("C:\CmMusic", "c.wmv"))
                   File.WriteAllText(c, "x")
                   Dim media = {Ui.MakeFile("Music/a.mp3"), Ui.MakeFile("Music/album/d.wma"), Ui.MakeFile("Desktop/b.wav"), c}
                   Ui.MakeFile("Music/notes.txt")
                   Ui.MakeFile("Desktop/photo.jpg")
                   Menu.Show()
                   Menu.FadeOutOpt.Checked = False
                   Menu.SelectionsTiming.Checked = False
                   CPlayer.randomplayers.Checked = False
                   CPlayer.randomItems.Checked = False
                   CPlayer.RepeatCB1.Checked = False
                   CPlayer.cmplayer1.URL = ""
                   Ui.Answer = DialogResult.Yes
                   Ui.Raise(Menu.eightplayers1, "Click")
                   Ui.Answer = DialogResult.OK
                   Dim lists = {CPlayer.ChordsDJList1, CPlayer.ChordsDJList2, CPlayer.ChordsDJList3, CPlayer.ChordsDJList4,
                                CPlayer.ChordsDJList5, CPlayer.ChordsDJList6, CPlayer.ChordsDJList7, CPlayer.ChordsDJList8}
                   For Each l In lists
                       Dim items = l.Items.Cast(Of String)().ToList()
                       Assert.Empty(media.Except(items))
                       Assert.DoesNotContain(items, Function(f) f.EndsWith(".txt") OrElse f.EndsWith(".jpg"))
                   Next
                   Assert.Equal(CStr(CPlayer.ChordsDJList8.Items.Count), CPlayer.TCount8.Text)
                   Assert.Contains(CPlayer.cmplayer1.URL, CPlayer.ChordsDJList1.Items.Cast(Of String)())
                   Assert.Equal(WMPLib.WMPPlayState.wmppsPlaying, CPlayer.cmplayer1.playState)
                   Assert.True(CPlayer.randomplayers.Checked)
               End Sub)
    End Sub

    <Fact>
    Public Sub CollageIIShowsCPlayerWithTheSelectionsTimerRunning()
        Ui.Run(Sub()
                   Dim putBack = KeepCPlayerLayout()
                   Menu.SelectionsTiming.Checked = True
                   Menu.SelTimeInput.Text = "30"
                   Ui.Answer = DialogResult.Yes
                   Menu.CollageII.Checked = True
                   Ui.Answer = DialogResult.OK
                   Assert.True(CPlayer.Visible)
                   Assert.True(Menu.Timer2.Enabled)
                   Assert.False(Menu.eightplayers1.Enabled)
                   ' Collage II's own layout, which Collage I does not run: players and lists hidden,
                   ' player groups collapsed, the front pictures all selected.
                   Assert.False(CPlayer.cmplayer1.Visible)
                   Assert.False(CPlayer.ChordsDJList8.Visible)
                   Assert.Equal(Size.Empty, CPlayer.PlayerGroup1.Size)
                   Assert.Equal(Size.Empty, CPlayer.PlayerGroup8.Size)
                   Assert.True(CPlayer.FrontSelecAll1.Checked)
                   Menu.Timer2.Stop()
                   Menu.CollageII.Checked = False
                   Menu.SelectionsTiming.Checked = False
                   putBack()
               End Sub)
    End Sub

    ' Collage II turns on the timed change of each picture list that holds pictures,
    ' list 12 among them.
    <Fact>
    Public Sub CollageIITurnsOnTheChangeOfPictureList12()
        Ui.Run(Sub()
                   Dim putBack = KeepCPlayerLayout()
                   CPlayer.PicChngeSel12.Checked = False
                   Ui.Raise(CPlayer.PictureListBox12, "DragDrop", CPlayerStart.Drop(MakePicture("list12.png", 4, 4)))
                   Ui.Answer = DialogResult.Yes
                   Menu.CollageII.Checked = True
                   Ui.Answer = DialogResult.OK
                   Assert.True(CPlayer.PicChngeSel12.Checked)
                   Menu.CollageII.Checked = False
                   putBack()
                   CPlayer.PictureListBox12.Items.Clear()
                   CPlayer.PiclistboxLbQty12.Text = "0"
               End Sub)
    End Sub

    <Fact>
    Public Sub TheSelectionsTimerStopsPlayer1WhenTheTimeIsUp()
        Ui.Run(Sub()
                   OpenCPlayer()
                   ' A limit of one second is reached at the next tick, which also resets the count.
                   Menu.SelTimeInput.Text = "1"
                   Menu.Timer2.Start()
                   Ui.Raise(Menu.Timer2, "Tick")
                   Assert.False(Menu.Timer2.Enabled)
                   CPlayer.cmplayer1.URL = Ui.MakeFile("limit.mp3")
                   Menu.SelTimeInput.Text = "2"
                   Menu.Timer2.Start()
                   Ui.Raise(Menu.Timer2, "Tick")
                   Assert.True(Menu.Timer2.Enabled)
                   Assert.NotEqual("", CPlayer.cmplayer1.URL)
                   Ui.Raise(Menu.Timer2, "Tick")
                   Assert.False(Menu.Timer2.Enabled)
                   Assert.Equal("", CPlayer.cmplayer1.URL)
               End Sub)
    End Sub

    ' The time-up also starts CPlayer's fade-out; at the lowest volume it stops at once.
    <Fact>
    Public Sub TheFadeOutAtTheTimeUpStopsAtTheLowestVolume()
        Ui.Run(Sub()
                   OpenCPlayer()
                   CPlayer.SoundMediaTrackBar1.Value = CPlayer.SoundMediaTrackBar1.Minimum
                   Menu.SelTimeInput.Text = "1"
                   Menu.Timer2.Start()
                   Try
                       Ui.Raise(Menu.Timer2, "Tick")
                       Ui.Raise(CPlayer.Timer383, "Tick")
                       Assert.False(CPlayer.Timer383.Enabled)
                       Assert.Equal(CPlayer.SoundMediaTrackBar1.Minimum, CPlayer.SoundMediaTrackBar1.Value)
                   Finally
                       CPlayer.Timer25.Stop()             ' player 1's own fade, also started by the time-up
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub CollageChoicesExcludeEachOther()
        Ui.Run(Sub()
                   Menu.Show()
                   Menu.YouCreateCol.Checked = True
                   Menu.CollageIII.Checked = True
                   Assert.False(Menu.YouCreateCol.Checked)
                   Assert.True(Menu.CollageIII.Checked)
                   ' Declining the wizard's question starts nothing but keeps the choice.
                   Ui.Answer = DialogResult.No
                   Menu.CollageI.Checked = True
                   Ui.Answer = DialogResult.OK
                   Assert.False(Menu.CollageIII.Checked)
                   Assert.True(Menu.CollageI.Checked)
                   Menu.CollageI.Checked = False
               End Sub)
    End Sub

    ' A collage choice checked while another one is checked stays checked, in either order: the
    ' box being unchecked clears nothing.
    <Fact>
    Public Sub ACollageChoiceCanBeChosenWhileAnotherIsChecked()
        Ui.Run(Sub()
                   Menu.Show()
                   Ui.Answer = DialogResult.No
                   Menu.CollageWVideo.Checked = True
                   Menu.CollageWweb.Checked = True
                   Assert.True(Menu.CollageWweb.Checked)
                   Assert.False(Menu.CollageWVideo.Checked)
                   Menu.CollageWVideo.Checked = True
                   Assert.True(Menu.CollageWVideo.Checked)
                   Assert.False(Menu.CollageWweb.Checked)
                   Menu.CollageI.Checked = True
                   Menu.CollageII.Checked = True
                   Ui.Answer = DialogResult.OK
                   Assert.True(Menu.CollageII.Checked)
                   Assert.False(Menu.CollageI.Checked)
                   Menu.CollageII.Checked = False
               End Sub)
    End Sub

    <Fact>
    Public Sub CollagePatternsClearsTheOtherChoicesAndFillsScreenerWithItsPicture()
        Ui.Run(Sub()
                   Dim putBack = KeepCPlayerLayout()
                   Ui.Answer = DialogResult.No
                   Menu.CollageI.Checked = True
                   Ui.Answer = DialogResult.OK
                   Menu.CollagePatterns.Checked = True
                   Assert.False(Menu.CollageI.Checked)
                   Assert.True(CPlayer.Visible)
                   Dim screener = Global.PELNELIA.My.MyProject.Forms.Screener
                   Assert.True(screener.ScreenPic.Visible)
                   Assert.Equal(DockStyle.Fill, screener.ScreenPic.Dock)
                   Menu.CollagePatterns.Checked = False
                   putBack()
               End Sub)
    End Sub

    <Fact>
    Public Sub OpenFrontPresentationShowsThePictureOnABorderlessScreener()
        Ui.Run(Sub()
                   Dim pic = MakePicture("front.pic", 40, 30)
                   Menu.Show()
                   Dim screener = Global.PELNELIA.My.MyProject.Forms.Screener
                   ' The screen's player has played: it fills the screen and the picture is undocked.
                   Ui.Raise(screener.MainPlay, "Click")
                   Ui.Files.Enqueue(pic)
                   Ui.Raise(Menu.OpenFrontPresentation, "Click")
                   Assert.False(screener.MainCmMediaPlayer.Visible)
                   Assert.Equal(DockStyle.None, screener.MainCmMediaPlayer.Dock)
                   Assert.True(screener.Visible)
                   Assert.Equal(FormBorderStyle.None, screener.FormBorderStyle)
                   Assert.True(screener.ScreenPic.Visible)
                   Assert.Equal(New Size(40, 30), screener.ScreenPic.Image.Size)
                   ' The picture's bounds follow the window's size only as the X server answers, so the
                   ' test checks the docking that lays it out over the whole screen.
                   Assert.Equal(DockStyle.Fill, screener.ScreenPic.Dock)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheMenuRemotePlaysSkipsPausesAndStopsCPlayersPlayers()
        Ui.Run(Sub()
                   OpenCPlayer()
                   CPlayer.randomplayers.Checked = False
                   CPlayer.randomItems.Checked = False
                   CPlayer.RepeatCB1.Checked = False
                   CPlayer.ChordsDJList1.Dock = DockStyle.None
                   CPlayer.ChordsDJList1.Items.Clear()
                   Dim one = Ui.MakeFile("one.mp3"), two = Ui.MakeFile("two.mp3")
                   CPlayer.ChordsDJList1.Items.AddRange({one, two})
                   CPlayer.ChordsDJList1.SelectedIndex = 0
                   ' Player 1's slider is the one on OPTIONS MENU I; at 100 Play starts no fade-up.
                   Dim slider = Global.PELNELIA.My.MyProject.Forms.CreatePic15.TrackBar1
                   slider.Value = 100
                   CPlayer.Timer33.Stop()
                   Menu.Unpause.Enabled = True
                   Ui.Raise(Menu.playselec, "Click")
                   Assert.True(CPlayer.Visible)
                   Assert.Equal(one, CPlayer.cmplayer1.URL)
                   Assert.False(CPlayer.Timer33.Enabled)
                   ' Skipping forward and back keeps player 1 at its slider's level.
                   slider.Value = 60
                   Ui.Raise(Menu.fowardselec1, "Click")
                   Assert.Equal(two, CPlayer.cmplayer1.URL)
                   Assert.Equal(60, CPlayer.cmplayer1.settings.volume)
                   Ui.Raise(Menu.backselec1, "Click")
                   Assert.Equal(one, CPlayer.cmplayer1.URL)
                   Assert.Equal(60, CPlayer.cmplayer1.settings.volume)
                   slider.Value = 100
                   Ui.Raise(Menu.Unpause, "Click")
                   Assert.Equal(WMPLib.WMPPlayState.wmppsPaused, CPlayer.cmplayer1.playState)
                   Ui.Raise(Menu.playselec, "Click")
                   Assert.Equal(WMPLib.WMPPlayState.wmppsPlaying, CPlayer.cmplayer1.playState)
                   Ui.Raise(Menu.stopselec, "Click")
                   Assert.Equal("", CPlayer.cmplayer1.URL)
                   ' The main player.
                   CPlayer.RandmMPSelChk.Checked = False
                   CPlayer.MainListBox1.Items.Clear()
                   CPlayer.MainListBox1.Items.Add("main.mp3")
                   CPlayer.MainListBox1.SelectedIndex = 0
                   Ui.Raise(Menu.playselec2, "Click")
                   Assert.Equal("main.mp3", CPlayer.MainMediaPlayer.URL)
                   ' Play after pause and then stop loads the selection again.
                   Ui.Raise(Menu.Unpause2, "Click")
                   Ui.Raise(Menu.stopselec2, "Click")
                   Assert.Equal("", CPlayer.MainMediaPlayer.URL)
                   Ui.Raise(Menu.playselec2, "Click")
                   Assert.Equal("main.mp3", CPlayer.MainMediaPlayer.URL)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheMenuHidesShowsAndResetsCPlayerParts()
        Ui.Run(Sub()
                   OpenCPlayer()
                   Ui.Raise(Menu.HideAllControls, "Click")
                   Assert.False(CPlayer.PicContrlsIcon.Visible)
                   Ui.Raise(Menu.ViewAllControls, "Click")
                   Assert.True(CPlayer.PicContrlsIcon.Visible)
                   Assert.Equal(New Point(843, 4), CPlayer.CloseCollageM.Location)
                   CPlayer.ChordsDJList2.Dock = DockStyle.None
                   Ui.Raise(Menu.ResetPlaylistsIL, "Click")
                   Assert.Equal(New Point(32, 375), CPlayer.ChordsDJList2.Location)
                   Ui.Raise(Menu.ResetPlysViewers, "Click")
                   Assert.Equal(New Point(32, 59), CPlayer.cmplayer3.Location)
               End Sub)
    End Sub

    <Fact>
    Public Sub GotoWebPageOpensTheAddressInCPlayersMainBrowser()
        Ui.Run(Sub()
                   Dim page = Ui.MakeFile("page.html", "<html><body>Pelnelia</body></html>")
                   OpenCPlayer()
                   Menu.mainWebNavtxt.Text = "file://" & page
                   Ui.Raise(Menu.GotoWebPage, "Click")
                   Assert.True(CPlayer.MainWebrowser.Visible)
                   Assert.Equal(DockStyle.Fill, CPlayer.MainWebrowser.Dock)
                   Assert.False(CPlayer.DjPicbox1.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheMenuCaptionsAndPicturesTakeTheChosenFontColourAndImage()
        Ui.Run(Sub()
                   Dim pic = MakePicture("left.pic", 24, 12)
                   OpenCPlayer()
                   Menu.lsbox.Font = New Font(FontFamily.GenericMonospace, 30)
                   Menu.rsbox.Font = Menu.lsbox.Font
                   Menu.FontDialog1.Font = New Font(FontFamily.GenericSerif, 15)
                   Ui.Raise(Menu.ShowInfo, "Click")
                   Assert.Equal(Menu.FontDialog1.Font, Menu.lsbox.Font)
                   Assert.Equal(Menu.FontDialog1.Font, Menu.rsbox.Font)
                   Assert.NotEqual(30.0F, Menu.lsbox.Font.Size)
                   Menu.ColorDialog1.Color = Color.Red
                   Ui.Raise(Menu.CtextColor3, "Click")
                   Assert.Equal(Color.Red.ToArgb(), Menu.Ctext3.ForeColor.ToArgb())
                   Ui.Files.Enqueue(pic)
                   Ui.Raise(Menu.ChangelfMpicture, "Click")
                   Assert.Equal(New Size(24, 12), Menu.lsbox.BackgroundImage.Size)
                   Assert.Equal(New Size(24, 12), CPlayer.IconSimpSelect.BackgroundImage.Size)
               End Sub)
    End Sub

    ' Cancelling the caption font dialog leaves both captions' font as it was.
    <Fact>
    Public Sub ACancelledCaptionFontLeavesTheCaptions()
        Ui.Run(Sub()
                   OpenCPlayer()
                   Dim chosen As New Font(FontFamily.GenericMonospace, 30)
                   Menu.lsbox.Font = chosen
                   Menu.rsbox.Font = chosen
                   Menu.FontDialog1.Font = New Font(FontFamily.GenericSerif, 15)
                   Ui.Answer = DialogResult.Cancel
                   Try
                       Ui.Raise(Menu.ShowInfo, "Click")
                   Finally
                       Ui.Answer = DialogResult.OK
                   End Try
                   Assert.Same(chosen, Menu.lsbox.Font)
                   Assert.Same(chosen, Menu.rsbox.Font)
               End Sub)
    End Sub

    ' Each caption takes the input laid over it (lsbox the left rstextInp, rsbox the right
    ' lsTextInp), and an empty input gives both the loading words, so one filled input leaves
    ' no caption blank.
    <Fact>
    Public Sub OneFilledCaptionInputLeavesNoCaptionBlank()
        Ui.Run(Sub()
                   Menu.Show()
                   Global.PELNELIA.My.MySettings.Default.LoadScreen = "Loaded"
                   Menu.SelectionsTiming.Checked = False
                   Menu.rstextInp.Text = ""
                   Menu.lsTextInp.Text = "Right"
                   Ui.Raise(Menu.DoorUnlock, "Click")
                   Assert.NotEqual("", Menu.lsbox.Text)
                   Assert.NotEqual("", Menu.rsbox.Text)
                   Menu.rstextInp.Text = "Left"
                   Menu.lsTextInp.Text = ""
                   Ui.Raise(Menu.DoorUnlock, "Click")
                   Assert.Equal("Left", Menu.lsbox.Text)
                   Assert.NotEqual("", Menu.rsbox.Text)
                   Menu.rstextInp.Text = ""
               End Sub)
    End Sub

    <Fact>
    Public Sub TheMenusScanBoxesAndTimeFollowToCPlayer()
        Ui.Run(Sub()
                   OpenCPlayer()
                   Menu.TwoPScanActv.Checked = True
                   Assert.True(CPlayer.VolumeSlidTwoP.Checked)
                   Menu.TwoPScanActv.Checked = False
                   Assert.False(CPlayer.VolumeSlidTwoP.Checked)
                   Menu.ScanTiming.Text = "12"
                   Assert.Equal("12", CPlayer.VolumeSliderTime.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub HelpWritesTheUserGuideToCmFiles()
        Ui.Run(Sub()
                   Menu.Show()
                   File.Delete("C:\CmFiles\PelneliaUserGuide.pdf")
                   Ui.Raise(Menu.HelpLoad, "Click")
                   Assert.True(File.Exists("C:\CmFiles\PelneliaUserGuide.pdf"))
               End Sub)
    End Sub
End Class
