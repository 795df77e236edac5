Imports System.ComponentModel

' CPlayer's players and playlists, driven from the program's start
' (Menu, DoorUnlock) through CPlayer's own handlers, on the media-player stand-in.
Public Class PlayersTests

    ' Menu is the start form; its DoorUnlock opens CPlayer (done once per process).
    Private Shared Function Open() As Global.PELNELIA.CPlayer
        Dim menu = Global.PELNELIA.My.MyProject.Forms.Menu
        If Not menu.Visible Then menu.Show()
        If Not Global.PELNELIA.My.MyProject.Forms.CPlayer.Visible Then Ui.Raise(menu.DoorUnlock, "Click")
        Dim cp = Global.PELNELIA.My.MyProject.Forms.CPlayer
        cp.randomItems.Checked = False
        cp.randomplayers.Checked = False
        cp.AutomaticDJ.Checked = False
        Return cp
    End Function

    Private Shared Function Tracks(ByVal prefix As String, ByVal count As Integer) As String()
        Return Enumerable.Range(1, count).Select(Function(i) Ui.MakeFile(Path.Combine("m", prefix & i & ".mp3"))).ToArray()
    End Function

    ' Files dropped from the file manager onto a list, as the user builds a playlist.
    Private Shared Sub Drop(ByVal target As Control, ByVal files As String())
        Ui.Raise(target, "DragDrop", New DragEventArgs(New DataObject(DataFormats.FileDrop, files), 0, 0, 0, DragDropEffects.All, DragDropEffects.All))
    End Sub

    Private Shared Sub Click(ByVal target As Control)
        Ui.Raise(target, "MouseClick", New MouseEventArgs(MouseButtons.Left, 1, 2, 2, 0))
    End Sub

    Private Shared Function Playing(ByVal player As AxWMPLib.AxWindowsMediaPlayer) As Boolean
        Return player.playState = WMPLib.WMPPlayState.wmppsPlaying
    End Function

    Private Shared Function Settings() As Global.PELNELIA.My.MySettings
        Return Global.PELNELIA.My.MySettings.Default
    End Function

    ' ---------------------------------------------------------------- one test a feature

    <Fact>
    Public Sub PlaysTheListOnItsPlayer()
        Ui.Run(Sub()
                   Dim cp = Open()
                   Dim t = Tracks("play-", 2)
                   cp.ChordsDJList1.Items.Clear()
                   Drop(cp.ChordsDJList1, t)
                   Click(cp.playselec1)
                   Assert.Equal(t(0), cp.cmplayer1.URL)
                   Assert.True(Playing(cp.cmplayer1))

                   cp.ViewReprod8.Checked = True
                   cp.ChordsDJList8.Items.Clear()
                   Drop(cp.ChordsDJList8, t)
                   cp.ChordsDJList8.SelectedIndex = 1
                   Ui.Raise(cp.ChordsDJList8, "KeyPress", New KeyPressEventArgs(ChrW(13)))
                   Assert.Equal(t(1), cp.cmplayer8.URL)
                   Assert.True(Playing(cp.cmplayer8))
               End Sub)
    End Sub

    <Fact>
    Public Sub PauseResumeSkipAndStopPlayer1()
        Ui.Run(Sub()
                   Dim cp = Open()
                   Dim t = Tracks("pause-", 3)
                   cp.ChordsDJList1.Items.Clear()
                   Drop(cp.ChordsDJList1, t)
                   Click(cp.playselec1)
                   Click(cp.Pause1)
                   Assert.Equal(WMPLib.WMPPlayState.wmppsPaused, cp.cmplayer1.playState)
                   Click(cp.Unpause1)
                   Assert.True(Playing(cp.cmplayer1))
                   Click(cp.fowardselec1)
                   Assert.Equal(t(1), cp.cmplayer1.URL)
                   Click(cp.backselec1)
                   Assert.Equal(t(0), cp.cmplayer1.URL)
                   Click(cp.stopselec)
                   Assert.Equal("", cp.cmplayer1.URL)
                   Assert.True(cp.playselec1.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub DroppedFilesBuildTheListAndRemoveTakesTheSelection()
        Ui.Run(Sub()
                   Dim cp = Open()
                   Dim t = Tracks("drop-", 3)
                   cp.ChordsDJList5.Items.Clear()
                   Drop(cp.ChordsDJList5, t)
                   Assert.Equal("3", cp.TCount5.Text)
                   cp.ChordsDJList5.SelectedIndex = 1
                   Ui.Raise(cp.removeselec5, "Click")
                   Assert.Equal(New Object() {t(0), t(2)}, cp.ChordsDJList5.Items.Cast(Of Object)().ToArray())

                   cp.ChordsDJList1.Items.Clear()
                   Drop(cp.ChordsDJList1, t)
                   Ui.Raise(cp.ClearPlaylist, "Click")
                   Assert.Equal(0, cp.ChordsDJList1.Items.Count)
               End Sub)
    End Sub

    ' A track queued twice: Remove takes the copy that is selected, not the earlier one.
    <Fact>
    Public Sub RemoveTakesTheSelectedCopyOfARepeatedTrack()
        Ui.Run(Sub()
                   Dim cp = Open()
                   Dim t = Tracks("dup-", 2)
                   cp.ChordsDJList3.Items.Clear()
                   cp.ChordsDJList3.Items.AddRange(New Object() {t(0), t(1), t(0)})
                   cp.ChordsDJList3.SelectedIndex = 2
                   Ui.Raise(cp.removeselec3, "Click")
                   Assert.Equal(New Object() {t(0), t(1)}, cp.ChordsDJList3.Items.Cast(Of Object)().ToArray())
               End Sub)
    End Sub

    <Fact>
    Public Sub SavedPlaylistLoadsBackAppended()
        Ui.Run(Sub()
                   Dim cp = Open()
                   Dim t = Tracks("saved-", 3)
                   cp.ChordsDJList3.Items.Clear()
                   cp.ChordsDJList3.Items.AddRange(t)
                   Dim listFile = Path.Combine(Ui.Scratch, "savedlist.txt")
                   cp.SaveFileDialog3.FileName = listFile
                   Ui.Raise(cp.SaveFileDialog3, "FileOk", New CancelEventArgs())
                   Assert.Equal(t, File.ReadAllLines(listFile))

                   cp.ChordsDJList3.Items.Clear()
                   cp.ChordsDJList3.Items.Add("kept.mp3")
                   cp.OpenFileDialog11.FileName = listFile
                   Ui.Raise(cp.OpenFileDialog11, "FileOk", New CancelEventArgs())
                   Assert.Equal(New Object() {"kept.mp3", t(0), t(1), t(2)}, cp.ChordsDJList3.Items.Cast(Of Object)().ToArray())
                   Assert.Equal("4", cp.TCount3.Text)
               End Sub)
    End Sub

    ' Lists 3 to 7 saved into a folder that cannot be written say so, as lists 1, 2 and 8 do.
    <Fact>
    Public Sub PlaylistThatCannotBeWrittenSaysSo()
        Ui.Run(Sub()
                   Dim cp = Open()
                   For Each d In {cp.SaveFileDialog3, cp.SaveFileDialog4, cp.SaveFileDialog5, cp.SaveFileDialog6, cp.SaveFileDialog7}
                       d.FileName = Path.Combine(Ui.Scratch, "playlist-nosave", "gone", "list.txt")
                       Ui.Shown.Clear()
                       Ui.Raise(d, "FileOk", New CancelEventArgs())
                       Assert.Contains(Ui.Shown, Function(t) t.Contains("Not saved."))
                       Assert.DoesNotContain(Ui.Shown, Function(t) t.Contains("Guardado."))
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub SoundSearchFillsTheChosenLists()
        Ui.Run(Sub()
                   Dim cp = Open()
                   Ui.UserFolders()
                   Ui.MakeFile(Path.Combine("Music", "a.mp3"))
                   Ui.MakeFile(Path.Combine("Desktop", "b.wav"))
                   Ui.MakeFile(Path.Combine("C:\CmMusic", "c.wma"))
                   Ui.MakeFile(Path.Combine("Music", "notes.txt"))
                   cp.ViewReprod3.Checked = True
                   cp.SoptionP3.Checked = True
                   cp.ChordsDJList3.Items.Clear()
                   cp.ChordsDJList3.Items.Add("old.mp3")
                   Ui.Raise(cp.soundsearch, "Click")
                   Dim names = cp.ChordsDJList3.Items.Cast(Of Object)().Select(Function(x) Path.GetFileName(CStr(x))).ToList()
                   Assert.Equal("a.mp3", names.First())
                   Assert.Equal("b.wav", names.Last())
                   Assert.Contains("c.wma", names)
                   Assert.DoesNotContain("old.mp3", names)
                   Assert.DoesNotContain("notes.txt", names)
                   Assert.Equal(CStr(names.Count), cp.TCount3.Text)
               End Sub)
    End Sub

    ' The other searches for the lists also read the user's Pictures folder.
    Private Shared Sub UserFoldersWithPictures()
        Ui.UserFolders()
        Environment.SetEnvironmentVariable("XDG_PICTURES_DIR", Directory.CreateDirectory(Path.Combine(Ui.Scratch, "Pictures")).FullName)
    End Sub

    <Fact>
    Public Sub PictureSearchListsEachPictureOnceOnASecondClick()
        Ui.Run(Sub()
                   Dim cp = Open()
                   UserFoldersWithPictures()
                   Dim pic = Ui.MakeFile(Path.Combine("Pictures", "searched.png"))
                   cp.SoptionP1.Checked = True
                   Ui.Raise(cp.photosearch, "Click")
                   Ui.Raise(cp.photosearch, "Click")
                   Dim items = cp.PictureListBox1.Items.Cast(Of Object)().Select(Function(x) CStr(x)).ToList()
                   Assert.Single(items.Where(Function(x) x = pic))
                   Assert.Equal(CStr(items.Count), cp.PiclistboxLbQty1.Text)
               End Sub)
    End Sub

    ' Each deck's picture search, clicked twice, lists each picture once, tiff files too.
    <Fact>
    Public Sub DeckPictureSearchListsEachPictureOnceOnASecondClick()
        Ui.Run(Sub()
                   Dim cp = Open()
                   UserFoldersWithPictures()
                   Dim pics = {Ui.MakeFile(Path.Combine("Pictures", "deck.tiff")), Ui.MakeFile(Path.Combine("Desktop", "deck.png"))}
                   For Each deck In {Tuple.Create(cp.SearchPicfiles1, cp.ChordsDJList1), Tuple.Create(cp.SearchPicfiles4, cp.ChordsDJList4)}
                       Ui.Raise(deck.Item1, "Click")
                       Ui.Raise(deck.Item1, "Click")
                       Dim items = deck.Item2.Items.Cast(Of Object)().Select(Function(x) CStr(x)).ToList()
                       For Each pic In pics
                           Assert.Single(items.Where(Function(x) x = pic))
                       Next
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub StartListHoldsADesktopFileOnce()
        Ui.Run(Sub()
                   Dim cp = Open()
                   UserFoldersWithPictures()
                   Ui.MakeFile(Path.Combine("Desktop", "desktop-once.mp3"))
                   cp.TCount.Text = ""
                   Ui.Raise(cp.BackgArt, "Click")
                   Dim names = cp.ChordsDJList1.Items.Cast(Of Object)().Select(Function(x) Path.GetFileName(CStr(x))).ToList()
                   Assert.Single(names.Where(Function(x) x = "desktop-once.mp3"))
                   Assert.Equal(FormatNumber(names.Count, 0), cp.TCount.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ARefilledListPlaysWhenItsSavedPlaceIsGone()
        Ui.Run(Sub()
                   Dim cp = Open()
                   Ui.UserFolders()
                   Ui.MakeFile(Path.Combine("Desktop", "refilled.mp3"))
                   cp.ViewReprod2.Checked = True
                   cp.playchk2.Checked = True
                   cp.AutoTimSearchPlay.Checked = True
                   cp.cmplayer2.Ctlcontrols.stop()
                   cp.ChordsDJList2.Items.Clear()
                   cp.ChordsDJList2.Items.AddRange(Enumerable.Range(1, 500).Select(Function(i) CObj("gone" & i & ".mp3")).ToArray())
                   cp.ChordsDJList2.SelectedIndex = 499
                   Ui.Raise(cp.playPicCh2, "Click")
                   cp.AutoTimSearchPlay.Checked = False
                   Assert.Equal(0, cp.ChordsDJList2.SelectedIndex)
                   Assert.Equal(CStr(cp.ChordsDJList2.Items(0)), cp.cmplayer2.URL)
                   Assert.True(Playing(cp.cmplayer2))
               End Sub)
    End Sub

    <Fact>
    Public Sub SearchAutoplayAnsweredNoStaysOff()
        Ui.Run(Sub()
                   Dim cp = Open()
                   cp.SrchAutoPlay.Checked = False
                   cp.randomItems.Checked = True
                   Ui.Answer = DialogResult.No
                   cp.SrchAutoPlay.Checked = True
                   Ui.Answer = DialogResult.OK
                   Assert.False(cp.SrchAutoPlay.Checked)
                   Assert.True(cp.randomItems.Checked)
                   cp.randomItems.Checked = False
               End Sub)
    End Sub

    <Fact>
    Public Sub ListSearchWithNothingSelectedSelectsTheFirstFile()
        Ui.Run(Sub()
                   Dim cp = Open()
                   Ui.UserFolders()
                   Ui.MakeFile(Path.Combine("Music", "a.mp3"))
                   Directory.CreateDirectory("C:\CmMusic")
                   cp.ViewReprod8.Checked = True
                   cp.playchk8.Checked = True
                   cp.AutoTimSearchPlay.Checked = False
                   cp.ChordsDJList8.Items.Clear()
                   Ui.Raise(cp.playPicCh8, "Click")
                   Assert.Equal(0, cp.ChordsDJList8.SelectedIndex)
                   Assert.Equal(CStr(cp.ChordsDJList8.Items.Count), cp.TCount8.Text)
                   cp.ViewReprod3.Checked = True
                   cp.playchk3.Checked = True
                   cp.ChordsDJList3.Items.Clear()
                   Ui.Raise(cp.playPicCh3, "Click")
                   Assert.Equal(0, cp.ChordsDJList3.SelectedIndex)
               End Sub)
    End Sub

    ' With no C:\CmMusic folder and nothing found in Music or on the desktop, each chosen list
    ' is emptied and counted, and the search goes on to the next deck.
    <Fact>
    Public Sub SoundSearchWithoutCmMusicOrFindsStillCountsEachDeck()
        Ui.Run(Sub()
                   Dim cp = Open()
                   Dim music = Environment.GetEnvironmentVariable("XDG_MUSIC_DIR"), desk = Environment.GetEnvironmentVariable("XDG_DESKTOP_DIR")
                   Environment.SetEnvironmentVariable("XDG_MUSIC_DIR", Directory.CreateDirectory(Path.Combine(Ui.Scratch, "no-music")).FullName)
                   Environment.SetEnvironmentVariable("XDG_DESKTOP_DIR", Directory.CreateDirectory(Path.Combine(Ui.Scratch, "no-desktop")).FullName)
                   Dim away = Directory.Exists("C:\CmMusic")
                   If away Then Directory.Move("C:\CmMusic", "C:\CmMusic-away")
                   Try
                       cp.ViewReprod3.Checked = True : cp.SoptionP3.Checked = True
                       cp.ViewReprod4.Checked = True : cp.SoptionP4.Checked = True
                       cp.ChordsDJList3.Items.Add("old.mp3") : cp.TCount3.Text = "9"
                       cp.ChordsDJList4.Items.Add("old.mp3") : cp.TCount4.Text = "9"
                       Ui.Raise(cp.soundsearch, "Click")
                       Assert.Equal(0, cp.ChordsDJList3.Items.Count)
                       Assert.Equal("0", cp.TCount3.Text)
                       Assert.Equal(0, cp.ChordsDJList4.Items.Count)
                       Assert.Equal("0", cp.TCount4.Text)
                   Finally
                       If away Then Directory.Move("C:\CmMusic-away", "C:\CmMusic")
                       Environment.SetEnvironmentVariable("XDG_MUSIC_DIR", music)
                       Environment.SetEnvironmentVariable("XDG_DESKTOP_DIR", desk)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub SearchByNameAndJumpByNumber()
        Ui.Run(Sub()
                   Dim cp = Open()
                   Dim t = Tracks("byname-", 3)
                   cp.ChordsDJList4.Items.Clear()
                   cp.ChordsDJList4.Items.AddRange(t)
                   cp.search4.Text = "Byname-2"
                   Ui.Raise(cp.search4, "KeyPress", New KeyPressEventArgs(ChrW(13)))
                   Assert.Equal(1, cp.ChordsDJList4.SelectedIndex)
                   Assert.Equal("2", cp.srchnum4.Text)
                   cp.InstIndexBox.Text = "3"
                   Ui.Raise(cp.indexsearchbtn4, "Click")
                   Assert.Equal(2, cp.ChordsDJList4.SelectedIndex)
               End Sub)
    End Sub

    ' A name or a number that finds no track says so, and never that it was found.
    <Fact>
    Public Sub SearchThatFindsNothingSaysNoMatch()
        Ui.Run(Sub()
                   Dim cp = Open()
                   cp.ChordsDJList2.Items.Clear()
                   cp.ChordsDJList2.Items.AddRange(Tracks("nomatch-", 2))
                   cp.InstSongBox.Text = "nowhere"
                   Ui.Shown.Clear()
                   Ui.Raise(cp.searchButton2, "Click")
                   Assert.Equal(-1, cp.ChordsDJList2.SelectedIndex)
                   Assert.Equal({"Pelnelia: No Match Found"}, Ui.Shown.Select(Function(t) t.Split("."c)(0)))
                   cp.ChordsDJList1.Items.Clear()
                   cp.ChordsDJList1.Items.AddRange(Tracks("nomatch-", 2))
                   cp.InstIndexBox.Text = "9"
                   Ui.Shown.Clear()
                   Ui.Raise(cp.indexsearchbtn1, "Click")
                   Assert.Equal({"Pelnelia: No Match Found"}, Ui.Shown.Select(Function(t) t.Split("."c)(0)))
               End Sub)
    End Sub

    ' A song search with the same title listed twice selects the later copy, the last match.
    <Fact>
    Public Sub SearchOfATitleListedTwiceSelectsTheLastCopy()
        Ui.Run(Sub()
                   Dim cp = Open()
                   Dim t = Tracks("twice-", 2)
                   cp.ChordsDJList2.Items.Clear()
                   cp.ChordsDJList2.Items.AddRange({t(0), t(1), t(0)})
                   cp.InstSongBox.Text = "twice-1"
                   Ui.Raise(cp.searchButton2, "Click")
                   Assert.Equal(2, cp.ChordsDJList2.SelectedIndex)
                   Assert.Equal("3", cp.srchnum.Text)
               End Sub)
    End Sub

    ' Closing a deck's search controls while they still open stops the opening, so the panel
    ' settles closed.
    <Fact>
    Public Sub SearchControlsClosedWhileOpeningSettleClosed()
        Ui.Run(Sub()
                   Dim cp = Open()
                   Ui.Raise(cp.songsearch2, "Click")
                   Ui.Raise(cp.Timer82, "Tick")
                   Ui.Raise(cp.songsearcherup2, "Click")
                   Assert.False(cp.Timer82.Enabled)
                   cp.Timer52.Stop()
                   While cp.Timer90.Enabled
                       Ui.Raise(cp.Timer90, "Tick")
                   End While
                   Assert.Equal(38, cp.playergrpcontrls2.Height)
               End Sub)
    End Sub

    <Fact>
    Public Sub SliderMuteAndFadeSetTheVolume()
        Ui.Run(Sub()
                   Dim cp = Open()
                   cp.ViewReprod6.Checked = True
                   cp.TrackBar6.Value = 40
                   Ui.Raise(cp.TrackBar6, "Scroll")
                   Assert.Equal(40, cp.cmplayer6.settings.volume)
                   cp.MuteCB6.Checked = False
                   Ui.Raise(cp.MuteCB6, "Click")
                   Assert.True(cp.cmplayer6.settings.mute)
                   Ui.Raise(cp.MuteCB6, "Click")
                   Assert.False(cp.cmplayer6.settings.mute)
                   Ui.Raise(cp.volumeminzer6, "Click")
                   For i = 1 To 8 : Ui.Raise(cp.Timer30, "Tick") : Next
                   Assert.Equal(0, cp.cmplayer6.settings.volume)
               End Sub)
    End Sub

    <Fact>
    Public Sub PlayAllStartsEveryActivePlayerAndStopAllStopsThem()
        Ui.Run(Sub()
                   Dim cp = Open()
                   Dim t = Tracks("playall-", 1)
                   ' Players that earlier tests left playing are stopped first.
                   Ui.Raise(cp.StopAllPlayers, "Click")
                   Dim lists = New ListBox() {cp.ChordsDJList1, cp.ChordsDJList2, cp.ChordsDJList3, cp.ChordsDJList4, cp.ChordsDJList5, cp.ChordsDJList6, cp.ChordsDJList7, cp.ChordsDJList8}
                   Dim players = New AxWMPLib.AxWindowsMediaPlayer() {cp.cmplayer1, cp.cmplayer2, cp.cmplayer3, cp.cmplayer4, cp.cmplayer5, cp.cmplayer6, cp.cmplayer7, cp.cmplayer8}
                   Dim active = New CheckBox() {cp.ViewReprod1, cp.ViewReprod2, cp.ViewReprod3, cp.ViewReprod4, cp.ViewReprod5, cp.ViewReprod6, cp.ViewReprod7, cp.ViewReprod8}
                   For i = 0 To 7
                       active(i).Checked = (i <> 4)
                       lists(i).Items.Clear()
                       lists(i).Items.AddRange(t)
                       lists(i).SelectedIndex = 0
                   Next
                   Ui.Raise(cp.PlaySimultaneous, "Click")
                   Assert.Equal(New Boolean() {True, True, True, True, False, True, True, True}, players.Select(Function(p) Playing(p)).ToArray())
                   Ui.Raise(cp.StopAllPlayers, "Click")
                   Assert.DoesNotContain(players, Function(p) Playing(p))
                   cp.ViewReprod5.Checked = True
               End Sub)
    End Sub

    <Fact>
    Public Sub EightPlayerViewPutsTheActivePlayersInAGrid()
        Ui.Run(Sub()
                   Dim cp = Open()
                   Dim active = New CheckBox() {cp.ViewReprod1, cp.ViewReprod2, cp.ViewReprod3, cp.ViewReprod4, cp.ViewReprod5, cp.ViewReprod6, cp.ViewReprod7, cp.ViewReprod8}
                   Dim groups = New GroupBox() {cp.PlayerGroup1, cp.PlayerGroup2, cp.PlayerGroup3, cp.PlayerGroup4, cp.PlayerGroup5, cp.PlayerGroup6, cp.PlayerGroup7, cp.PlayerGroup8}
                   cp.ViewReprod7.Checked = False
                   Ui.Shown.Clear()
                   Ui.Raise(cp.eightplayerview, "Click")
                   Assert.Contains(Ui.Shown, Function(s) s.StartsWith("Pelnelia"))
                   For Each c In active : c.Checked = True : Next
                   Ui.Raise(cp.eightplayerview, "Click")
                   For i = 0 To 7
                       Assert.True(groups(i).Visible)
                       For j = i + 1 To 7
                           Dim overlap = Drawing.Rectangle.Intersect(groups(i).Bounds, groups(j).Bounds)
                           Assert.True(overlap.Width * overlap.Height < groups(j).Width * groups(j).Height \ 50, groups(i).Name & " covers " & groups(j).Name)
                       Next
                   Next
                   Ui.Raise(cp.SaveAllChngs, "Click")
                   Assert.Equal("Active", Settings().ViewRPlayer8)
               End Sub)
    End Sub

    ' A player's view button gives it the size of the picture view ticked (here view 1).
    <Fact>
    Public Sub PlayerViewTakesTheTickedPictureViewSize()
        Ui.Run(Sub()
                   Dim cp = Open()
                   cp.ViewReprod5.Checked = True
                   cp.OnePicView.Checked = True
                   Ui.Raise(cp.playbview5, "Click")
                   cp.OnePicView.Checked = False
                   Assert.Equal(New Drawing.Size(868, 605), cp.cmplayer5.Size)
               End Sub)
    End Sub

    <Fact>
    Public Sub ListColourIsRememberedInSettings()
        Ui.Run(Sub()
                   Dim cp = Open()
                   cp.ViewReprod2.Checked = True
                   Ui.Answer = DialogResult.OK
                   cp.ColorDialog1.Color = Drawing.Color.Teal
                   Ui.Raise(cp.playerColorSave2, "Click")
                   Assert.Equal(Drawing.Color.Teal.ToArgb(), cp.ChordsDJList2.BackColor.ToArgb())
                   cp.ChordsDJList2.BackColor = Drawing.Color.White
                   Settings().Reload()
                   Ui.Raise(cp.RecallSvdLClr, "Click")
                   Assert.Equal(Drawing.Color.Teal.ToArgb(), cp.ChordsDJList2.BackColor.ToArgb())
               End Sub)
    End Sub

    <Fact>
    Public Sub DetachedPlayerWindowDrivesItsPlayer()
        Ui.Run(Sub()
                   Dim cp = Open()
                   Dim t = Tracks("detached-", 2)
                   cp.ChordsDJList1.Items.Clear()
                   Drop(cp.ChordsDJList1, t)
                   ' Player 1's level is OPTIONS MENU I's slider (CreatePic15.TrackBar1), not
                   ' CPlayer's hidden TrackBar1: the window opens at it, plays at it and moves it.
                   Dim level = Global.PELNELIA.My.MyProject.Forms.CreatePic15.TrackBar1
                   ' A fade of player 1 that an earlier test left running (Timer25 down, Timer33 up)
                   ' would move its slider while this test reads it.
                   cp.Timer25.Stop()
                   cp.Timer33.Stop()
                   level.Value = 37
                   Ui.Raise(cp.LoadPlayerAplc1, "Click")
                   Dim p1 = Global.PELNELIA.My.MyProject.Forms.Player1
                   Assert.True(p1.Visible)
                   Assert.Equal(37, p1.MainTrackBar.Value)
                   Assert.Equal("37%", p1.LabelOpacity.Text)
                   Ui.Raise(p1.MainPlay, "Click")
                   Assert.Equal(t(0), cp.cmplayer1.URL)
                   Assert.Equal(37, cp.cmplayer1.settings.volume)
                   p1.MainTrackBar.Value = 64
                   Ui.Raise(p1.MainTrackBar, "Scroll")
                   Assert.Equal(64, level.Value)
                   Assert.Equal(64, cp.cmplayer1.settings.volume)
                   level.Value = 100
                   Ui.Raise(p1.MainPause, "Click")
                   Assert.Equal(WMPLib.WMPPlayState.wmppsPaused, cp.cmplayer1.playState)
                   Ui.Raise(cp.ClosePlayerAppl1, "Click")
                   Assert.False(Global.PELNELIA.My.MyProject.Forms.Player1.Visible)

                   Ui.Raise(cp.LoadPlayerAplc8, "Click")
                   Assert.True(Global.PELNELIA.My.MyProject.Forms.PlayerOcho.Visible)
                   Ui.Raise(cp.ClosePlayerAppl8, "Click")
               End Sub)
    End Sub

    ' A deck window's volume buttons step its slider by one, and the player, the deck's slider on
    ' CPlayer and the label all take that level.
    <Fact>
    Public Sub DeckWindowVolumeButtonsGiveThePlayerTheSteppedLevel()
        Ui.Run(Sub()
                   Dim cp = Open()
                   cp.TrackBar5.Value = 40
                   Ui.Raise(cp.LoadPlayerAplc5, "Click")
                   Dim p5 = Global.PELNELIA.My.MyProject.Forms.Player5
                   Assert.Equal(40, p5.MainTrackBar.Value)
                   Ui.Raise(p5.RaiseVolume, "MouseDown", New MouseEventArgs(MouseButtons.Left, 1, 2, 2, 0))
                   Assert.Equal(41, p5.MainTrackBar.Value)
                   Assert.Equal(41, cp.cmplayer5.settings.volume)
                   Assert.Equal(41, cp.TrackBar5.Value)
                   Assert.Equal("41%", p5.LabelOpacity.Text)
                   Ui.Raise(p5.LowerVolume, "MouseDown", New MouseEventArgs(MouseButtons.Left, 1, 2, 2, 0))
                   Assert.Equal(40, cp.cmplayer5.settings.volume)
                   Assert.Equal(40, cp.TrackBar5.Value)
                   Assert.Equal("40%", p5.LabelOpacity.Text)
                   Ui.Raise(cp.ClosePlayerAppl5, "Click")
               End Sub)
    End Sub

    <Fact>
    Public Sub MainPlayerPlaysStepsAndStopsItsList()
        Ui.Run(Sub()
                   Dim cp = Open()
                   Dim t = Tracks("mainlist-", 2)
                   cp.MainListBox1.Items.Clear()
                   Drop(cp.MainListBox1, t)
                   Ui.Raise(cp.MainPlay, "Click")
                   Assert.Equal(t(0), cp.MainMediaPlayer.URL)
                   Ui.Raise(cp.MainFoward, "Click")
                   Assert.Equal(t(1), cp.MainMediaPlayer.URL)
                   Ui.Raise(cp.MainBackward, "Click")
                   Assert.Equal(t(0), cp.MainMediaPlayer.URL)
                   Ui.Raise(cp.MainStop, "Click")
                   Assert.False(Playing(cp.MainMediaPlayer))
                   Ui.Raise(cp.MainRemoveSelect, "Click")
                   Assert.Equal(1, cp.MainListBox1.Items.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub MainPlayerBackOnTheFirstTrackReplaysIt()
        Ui.Run(Sub()
                   Dim cp = Open()
                   Dim t = Tracks("mainback-", 2)
                   cp.MainListBox1.Items.Clear()
                   Drop(cp.MainListBox1, t)
                   Ui.Raise(cp.MainPlay, "Click")
                   Ui.Raise(cp.MainBackward, "Click")
                   Assert.Equal(0, cp.MainListBox1.SelectedIndex)
                   Assert.Equal(t(0), cp.MainMediaPlayer.URL)
                   Ui.Raise(cp.MainStop, "Click")
               End Sub)
    End Sub

    <Fact>
    Public Sub BouncingPlayerMovesAndCaptionIsSaved()
        Ui.Run(Sub()
                   Dim cp = Open()
                   cp.ViewReprod3.Checked = True
                   cp.playerbounce3.Checked = True
                   Assert.True(cp.Timer158.Enabled)
                   Dim before = cp.PlayerGroup3.Location
                   Ui.Raise(cp.Timer158, "Tick")
                   cp.playerbounce3.Checked = False
                   Assert.NotEqual(before, cp.PlayerGroup3.Location)

                   cp.mTextInput3.Text = "Tonight"
                   Ui.Raise(cp.MtSave3, "Click")
                   Assert.Equal("Tonight", cp.MovingText3.Text)
                   Assert.Equal("Tonight", Settings().BmovText3)
               End Sub)
    End Sub

    ' A caption's back colour has its own setting: Cancel keeps it, OK stores the pick there and
    ' leaves the text colour alone, and the start's restore gives it back to the caption.
    <Fact>
    Public Sub CaptionBackColourIsKeptInItsOwnSetting()
        Ui.Run(Sub()
                   Dim cp = Open()
                   Dim buttons = {cp.sMtFBackColor1, cp.sMtFBackColor2, cp.sMtFBackColor3, cp.sMtFBackColor4, cp.sMtFBackColor5, cp.sMtFBackColor6, cp.sMtFBackColor7, cp.sMtFBackColor8}
                   Dim captions = {cp.MovingText1, cp.MovingText2, cp.MovingText3, cp.MovingText4, cp.MovingText5, cp.MovingText6, cp.MovingText7, cp.MovingText8}
                   For n = 1 To 8
                       Settings()("BtextBkColor" & n) = Drawing.Color.Teal
                       Settings()("BtextColor" & n) = Drawing.Color.Navy
                       cp.ColorDialog1.Color = Drawing.Color.Gold
                       Ui.Answer = DialogResult.Cancel
                       Try
                           Ui.Raise(buttons(n - 1), "Click")
                       Finally
                           Ui.Answer = DialogResult.OK
                       End Try
                       Assert.Equal(Drawing.Color.Teal.ToArgb(), CType(Settings()("BtextBkColor" & n), Drawing.Color).ToArgb())
                       cp.ColorDialog1.Color = Drawing.Color.Gold
                       Ui.Raise(buttons(n - 1), "Click")
                       Assert.Equal(Drawing.Color.Gold.ToArgb(), CType(Settings()("BtextBkColor" & n), Drawing.Color).ToArgb())
                       Assert.Equal(Drawing.Color.Navy.ToArgb(), CType(Settings()("BtextColor" & n), Drawing.Color).ToArgb())
                       captions(n - 1).BackColor = Drawing.Color.White
                   Next
                   cp.SetTextsLocationsAndSettings()
                   Assert.All(captions, Sub(c) Assert.Equal(Drawing.Color.Gold.ToArgb(), c.BackColor.ToArgb()))
               End Sub)
    End Sub

    ' A caption's saved text is shown again when the start restores the captions.
    <Fact>
    Public Sub CaptionTextIsSavedAndRestoredAtStart()
        Ui.Run(Sub()
                   Dim cp = Open()
                   cp.mTextInput5.Text = "Good evening"
                   Ui.Raise(cp.MtSave5, "Click")
                   cp.mTextInput5.Text = ""
                   Try
                       cp.SetTextsLocationsAndSettings()
                       Assert.Equal("Good evening", cp.MovingText5.Text)
                   Finally
                       Settings().BmovText5 = ""
                       cp.mTextInput5.Text = ""
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub WebAddressIsSavedAndThePlayerMakesWay()
        Ui.Run(Sub()
                   Dim cp = Open()
                   cp.PlayerWebPg2.Text = "www.example.com"
                   Ui.Raise(cp.WebSelSave2, "Click")
                   Assert.Equal("www.example.com", Settings().webdjbrow2)
                   Ui.Raise(cp.GotoWebPage2, "Click")
                   Assert.False(cp.cmplayer2.Visible)
                   Ui.Raise(cp.HideWebPgBrw2, "Click")
                   Assert.True(cp.cmplayer2.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub DroppedFrontPictureIsShownAndItsSizeSaved()
        Ui.Run(Sub()
                   Dim cp = Open()
                   Dim img = Path.Combine(Directory.CreateDirectory(Path.Combine(Ui.Scratch, "frontpic")).FullName, "front.png")
                   Using b As New Drawing.Bitmap(4, 4) : b.Save(img, Drawing.Imaging.ImageFormat.Png) : End Using
                   Drop(cp.DjPicbox4, New String() {img})
                   Assert.Equal(img, cp.DjPicbox4.ImageLocation)
                   cp.FrontSelect4.Checked = Not cp.FrontSelect4.Checked
                   Assert.True(cp.DjPicbox4.Visible)
                   cp.FrntPicZoom4.Checked = True
                   cp.FrontPicW4.Text = "120"
                   cp.FrontPicH4.Text = "90"
                   Ui.Raise(cp.FrntPicSZSv4, "Click")
                   Assert.Equal(New Drawing.Size(120, 90), cp.DjPicbox4.Size)
                   Assert.Equal("120", Settings().FrontPicZa4)
                   Assert.Equal("90", Settings().FrontPicZb4)
               End Sub)
    End Sub

    ' ---------------------------------------------------------------- rules the features rest on

    <Fact>
    Public Sub SkippingStaysInsideTheList()
        Ui.Run(Sub()
                   Dim cp = Open()
                   Dim t = Tracks("ends-", 2)
                   cp.ChordsDJList2.Items.Clear()
                   Drop(cp.ChordsDJList2, t)
                   Ui.Raise(cp.playselec2, "Click")
                   Ui.Raise(cp.fowardselec2, "Click")
                   Ui.Raise(cp.fowardselec2, "Click")
                   Assert.Equal(1, cp.ChordsDJList2.SelectedIndex)
                   Assert.Equal(t(1), cp.cmplayer2.URL)
                   Ui.Raise(cp.backselec2, "Click")
                   Ui.Raise(cp.backselec2, "Click")
                   Assert.Equal(0, cp.ChordsDJList2.SelectedIndex)
                   Assert.Equal(t(0), cp.cmplayer2.URL)
               End Sub)
    End Sub

    <Fact>
    Public Sub TrackEndPlaysTheNextUntilTheListEnds()
        Ui.Run(Sub()
                   Dim cp = Open()
                   Dim t = Tracks("next-", 2)
                   cp.RepeatCB5.Checked = False
                   cp.ChordsDJList5.Items.Clear()
                   Drop(cp.ChordsDJList5, t)
                   Ui.Raise(cp.playselec5, "Click")
                   cp.cmplayer5.Ctlcontrols.stop()
                   Ui.Raise(cp.Timer5, "Tick")
                   Assert.Equal(t(1), cp.cmplayer5.URL)
                   Assert.True(Playing(cp.cmplayer5))
                   cp.cmplayer5.Ctlcontrols.stop()
                   Ui.Raise(cp.Timer5, "Tick")
                   Assert.Equal(1, cp.ChordsDJList5.SelectedIndex)
                   Assert.False(Playing(cp.cmplayer5))
                   Assert.False(cp.Timer5.Enabled)
               End Sub)
    End Sub

    ' With photo functions on and the sound search ticked but empty, a stopped
    ' track still moves on to the next.
    <Fact>
    Public Sub EmptySoundSearchStillMovesOnToTheNext()
        Ui.Run(Sub()
                   Dim cp = Open()
                   Dim t = Tracks("find-", 2)
                   cp.RepeatCB5.Checked = False
                   cp.ChordsDJList5.Items.Clear()
                   Drop(cp.ChordsDJList5, t)
                   Ui.Raise(cp.playselec5, "Click")
                   cp.PhotoFunctionsCheckBox.Checked = True
                   cp.SoundFindCheckBox.Checked = True
                   cp.SoundFind1.Text = ""
                   cp.cmplayer5.Ctlcontrols.stop()
                   Ui.Raise(cp.Timer5, "Tick")
                   cp.SoundFindCheckBox.Checked = False
                   cp.PhotoFunctionsCheckBox.Checked = False
                   Assert.Equal(t(1), cp.cmplayer5.URL)
                   Assert.True(Playing(cp.cmplayer5))
               End Sub)
    End Sub

    <Fact>
    Public Sub RepeatReplaysTheSameTrack()
        Ui.Run(Sub()
                   Dim cp = Open()
                   Dim t = Tracks("rep-", 2)
                   cp.ChordsDJList5.Items.Clear()
                   Drop(cp.ChordsDJList5, t)
                   cp.RepeatCB5.Checked = True
                   Ui.Raise(cp.playselec5, "Click")
                   cp.cmplayer5.Ctlcontrols.stop()
                   Ui.Raise(cp.Timer5, "Tick")
                   cp.RepeatCB5.Checked = False
                   Assert.Equal(t(0), cp.cmplayer5.URL)
                   Assert.True(Playing(cp.cmplayer5))
               End Sub)
    End Sub

    <Fact>
    Public Sub RandomPicksStayWithinTheList()
        Ui.Run(Sub()
                   Dim cp = Open()
                   Dim t = Tracks("rnd-", 3)
                   cp.ChordsDJList1.Items.Clear()
                   Drop(cp.ChordsDJList1, t)
                   cp.randomItems.Checked = True
                   For i = 1 To 20
                       Click(cp.playselec1)
                       Assert.InRange(cp.ChordsDJList1.SelectedIndex, 0, 2)
                       Assert.Equal(CStr(cp.ChordsDJList1.SelectedItem), cp.cmplayer1.URL)
                   Next
                   cp.randomItems.Checked = False
               End Sub)
    End Sub

    ' Deck 5's random pick on a stop draws from the whole list, the last track too, and loads
    ' the drawn track even when the last one was selected.
    <Fact>
    Public Sub RandomDeckPickDrawsEveryTrackOfTheList()
        Ui.Run(Sub()
                   Dim cp = Open()
                   Dim t = Tracks("pick5-", 3)
                   cp.ChordsDJList5.Items.Clear()
                   Drop(cp.ChordsDJList5, t)
                   cp.trackPlayer5Notplay.Text = "100"
                   Dim other = Tracks("pick5-other", 1)(0)
                   Dim drawn As New HashSet(Of Integer)
                   For i = 1 To 40
                       cp.ChordsDJList5.SelectedIndex = 2
                       cp.cmplayer5.URL = other
                       cp.cmplayer5.Ctlcontrols.stop()
                       Ui.Raise(cp.Timer69, "Tick")
                       Assert.Equal(CStr(cp.ChordsDJList5.SelectedItem), cp.cmplayer5.URL)
                       drawn.Add(cp.ChordsDJList5.SelectedIndex)
                   Next
                   cp.Timer77.Stop()
                   cp.Timer11.Stop()
                   Assert.Equal({0, 1, 2}, drawn.OrderBy(Function(x) x).ToArray())
               End Sub)
    End Sub

    <Fact>
    Public Sub AutoDJHandsOverToTheNextPlayerAtTheListEnd()
        Ui.Run(Sub()
                   Dim cp = Open()
                   Dim t = Tracks("adj-", 1)
                   cp.ChordsDJList5.Items.Clear()
                   cp.ChordsDJList6.Items.Clear()
                   Drop(cp.ChordsDJList5, t)
                   Drop(cp.ChordsDJList6, Tracks("adj6-", 1))
                   cp.cmplayer6.URL = ""
                   cp.AutomaticDJ.Checked = True
                   Ui.Raise(cp.playselec5, "Click")
                   cp.cmplayer5.Ctlcontrols.stop()
                   Ui.Raise(cp.Timer5, "Tick")
                   cp.AutomaticDJ.Checked = False
                   Assert.True(Playing(cp.cmplayer6))
                   Assert.Equal(CStr(cp.ChordsDJList6.Items(0)), cp.cmplayer6.URL)
               End Sub)
    End Sub

    ' A deck handed to the random pick when no deck has a track selected: nothing can be drawn,
    ' so the pick returns and no deck shows as playing.
    <Fact>
    Public Sub RandomDeckPickWithNothingToPlayReturns()
        Ui.Run(Sub()
                   Dim cp = Open()
                   cp.ViewReprod2.Checked = True
                   For Each l In {cp.ChordsDJList1, cp.ChordsDJList2, cp.ChordsDJList3, cp.ChordsDJList4, cp.ChordsDJList5, cp.ChordsDJList6, cp.ChordsDJList7, cp.ChordsDJList8}
                       l.Items.Clear()
                   Next
                   Drop(cp.ChordsDJList2, Tracks("none-", 1))
                   cp.ChordsDJList2.SelectedIndex = -1
                   cp.RepeatCB2.Checked = False
                   cp.randomplayers.Checked = True
                   Ui.Raise(cp.playselec2, "Click")
                   cp.randomplayers.Checked = False
                   Assert.False(cp.Pause2.Visible)
                   Assert.True(cp.playselec2.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub FadesStopAtSilenceAndAtFullVolume()
        Ui.Run(Sub()
                   Dim cp = Open()
                   cp.TrackBar3.Value = 52
                   Ui.Raise(cp.volumeminzer3, "Click")
                   For i = 1 To 30 : Ui.Raise(cp.Timer27, "Tick") : Next
                   Assert.Equal(0, cp.cmplayer3.settings.volume)
                   Assert.False(cp.Timer27.Enabled)
                   Ui.Raise(cp.volumeminzer3raiser, "Click")
                   For i = 1 To 120 : Ui.Raise(cp.Timer35, "Tick") : Next
                   Assert.Equal(100, cp.cmplayer3.settings.volume)
                   Assert.False(cp.Timer35.Enabled)
                   ' The main player's fade down (Timer363) started with its slider already at 0
                   ' hands over to the fade up (Timer364), which stops at 100 even started there.
                   cp.MainTrackBar.Value = 0
                   cp.Timer363.Start()
                   Ui.Raise(cp.Timer363, "Tick")
                   cp.Timer362.Stop()
                   Assert.False(cp.Timer363.Enabled)
                   Assert.True(cp.Timer364.Enabled)
                   cp.MainTrackBar.Value = 100
                   Ui.Raise(cp.Timer364, "Tick")
                   Assert.False(cp.Timer364.Enabled)
                   ' A deck's fade up (Timer33 to Timer40, started by its "+") stops when its slider
                   ' is already at 100.
                   For Each d In {(Global.PELNELIA.My.MyProject.Forms.CreatePic15.TrackBar1, cp.volumeminzer1raiser, cp.Timer33),
                                  (cp.TrackBar2, cp.volumeminzer2raiser, cp.Timer34), (cp.TrackBar3, cp.volumeminzer3raiser, cp.Timer35),
                                  (cp.TrackBar4, cp.volumeminzer4raiser, cp.Timer36), (cp.TrackBar5, cp.volumeminzer5raiser, cp.Timer37),
                                  (cp.TrackBar6, cp.volumeminzer6raiser, cp.Timer38), (cp.TrackBar7, cp.volumeminzer7raiser, cp.Timer39),
                                  (cp.TrackBar8, cp.volumeminzer8raiser, cp.Timer40)}
                       d.Item1.Value = 100
                       Ui.Raise(d.Item2, "Click")
                       Ui.Raise(d.Item3, "Tick")
                       Assert.False(d.Item3.Enabled, d.Item2.Name)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub Player1FadesDownOnItsVisibleSliderInTheTwoPlayerChain()
        Ui.Run(Sub()
                   Dim cp = Open()
                   Dim slider = Global.PELNELIA.My.MyProject.Forms.CreatePic15.TrackBar1
                   ' A fade of player 1 that an earlier test left running (Timer25 down, Timer33 up)
                   ' would move its slider while this test reads it.
                   cp.Timer25.Stop()
                   cp.Timer33.Stop()
                   slider.Value = 100
                   cp.VolumeSlidTwoP.Checked = True
                   Ui.Raise(Global.PELNELIA.My.MyProject.Forms.Scan.ScanBtn, "MouseClick", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
                   Ui.Raise(cp.Timer360, "Tick")
                   For i = 1 To 120 : Ui.Raise(cp.Timer349, "Tick") : Next
                   Assert.Equal(0, slider.Value)
                   Assert.Equal(0, cp.cmplayer1.settings.volume)
                   Assert.False(cp.Timer349.Enabled)
                   Assert.True(cp.Timer361.Enabled)
                   ' Player 2 muted during the wait: its fade down (Timer350) starts at 0 and still
                   ' hands over to Timer360.
                   cp.Timer34.Stop()
                   cp.TrackBar2.Value = 0
                   Ui.Raise(cp.Timer361, "Tick")
                   Ui.Raise(cp.Timer350, "Tick")
                   Assert.False(cp.Timer350.Enabled)
                   Assert.True(cp.Timer360.Enabled)
                   cp.Timer360.Stop()
                   For i = 1 To 120 : Ui.Raise(cp.Timer33, "Tick") : Next
                   cp.VolumeSlidTwoP.Checked = False
                   Assert.Equal(100, slider.Value)
                   Assert.Equal(100, cp.cmplayer1.settings.volume)
               End Sub)
    End Sub

    ' VolumePlayersOff and VolumePlayersOn test player 1's level on its slider, CreatePic15's
    ' TrackBar1 (CPlayer's own TrackBar1 is hidden and stays 0). Only the timers that the click
    ' started are ticked.
    <Fact>
    Public Sub VolumePlayersOffFadesPlayer1WithTheOthersAndOnBringsItBack()
        Ui.Run(Sub()
                   Dim cp = Open()
                   Dim slider = Global.PELNELIA.My.MyProject.Forms.CreatePic15.TrackBar1
                   Dim ticks = Sub(timers As Timer())
                                   For i = 1 To 150
                                       For Each t In timers
                                           If t.Enabled Then Ui.Raise(t, "Tick")
                                       Next
                                   Next
                               End Sub
                   cp.ViewReprod1.Checked = True
                   cp.ViewReprod2.Checked = True
                   cp.ChordsDJList1.Items.Clear()
                   cp.ChordsDJList2.Items.Clear()
                   Drop(cp.ChordsDJList1, Tracks("vol1-", 1))
                   Drop(cp.ChordsDJList2, Tracks("vol2-", 1))
                   Click(cp.playselec1)
                   Ui.Raise(cp.playselec2, "Click")
                   Assert.True(Playing(cp.cmplayer1) AndAlso Playing(cp.cmplayer2))
                   slider.Value = 100
                   cp.TrackBar2.Value = 100
                   ' A fade-up an earlier test left running (the scan starts Timer34) would lift
                   ' the bars again between these ticks.
                   cp.Timer33.Stop()
                   cp.Timer34.Stop()

                   Ui.Raise(cp.VolumePlayersOff, "Click")
                   ticks({cp.Timer25, cp.Timer26})
                   Assert.Equal(0, cp.TrackBar2.Value)
                   Assert.Equal(0, slider.Value)
                   Assert.Equal(0, cp.cmplayer1.settings.volume)

                   Ui.Raise(cp.VolumePlayersOn, "Click")
                   ticks({cp.Timer33, cp.Timer34})
                   Assert.Equal(100, cp.TrackBar2.Value)
                   Assert.Equal(100, slider.Value)
                   Assert.Equal(100, cp.cmplayer1.settings.volume)
               End Sub)
    End Sub

    <Fact>
    Public Sub Player1MovesOnPastAMissingFile()
        Ui.Run(Sub()
                   Dim cp = Open()
                   Dim t = Tracks("miss-", 1)
                   cp.RepeatCB1.Checked = False
                   cp.ChordsDJList1.Items.Clear()
                   Drop(cp.ChordsDJList1, New String() {Path.Combine(Ui.Scratch, "m", "gone.mp3"), t(0)})
                   Click(cp.playselec1)
                   Assert.Equal(1, cp.ChordsDJList1.SelectedIndex)
                   Assert.Equal(t(0), cp.cmplayer1.URL)
                   Assert.True(Playing(cp.cmplayer1))
               End Sub)
    End Sub

    ' The player reports a missing file twice (MediaError and ErrorEvent); the list moves on once.
    <Fact>
    Public Sub DecksAndMainPlayerMoveOnPastAMissingFileToTheNextTrack()
        Ui.Run(Sub()
                   Dim cp = Open()
                   Dim t = Tracks("miss-deck-", 2)
                   Dim files = New String() {Path.Combine(Ui.Scratch, "m", "gone.mp3"), t(0), t(1)}
                   Dim lists = New ListBox() {cp.ChordsDJList2, cp.ChordsDJList3, cp.ChordsDJList4, cp.ChordsDJList5, cp.ChordsDJList6, cp.ChordsDJList7, cp.ChordsDJList8, cp.MainListBox1}
                   Dim players = New AxWMPLib.AxWindowsMediaPlayer() {cp.cmplayer2, cp.cmplayer3, cp.cmplayer4, cp.cmplayer5, cp.cmplayer6, cp.cmplayer7, cp.cmplayer8, cp.MainMediaPlayer}
                   Dim plays = New Control() {cp.playselec2, cp.playselec3, cp.playselec4, cp.playselec5, cp.playselec6, cp.playselec7, cp.playselec8, cp.MainPlay}
                   Dim repeats = New CheckBox() {cp.RepeatCB2, cp.RepeatCB3, cp.RepeatCB4, cp.RepeatCB5, cp.RepeatCB6, cp.RepeatCB7, cp.RepeatCB8, cp.MainListRepeat}
                   For i = 0 To 7
                       repeats(i).Checked = False
                       lists(i).Items.Clear()
                       Drop(lists(i), files)
                       lists(i).SelectedIndex = 0
                       Ui.Raise(plays(i), "Click")
                       Assert.Equal(t(0), players(i).URL)
                       Assert.Equal(1, lists(i).SelectedIndex)
                       Assert.True(Playing(players(i)))
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub PlaylistWithWindowsLineEndsLoadsOnePathPerItem()
        Ui.Run(Sub()
                   Dim cp = Open()
                   Dim listFile = Ui.MakeFile("crlf.txt", "C:\CmMusic\a.mp3" & vbCrLf & vbCrLf & "C:\CmMusic\b.mp3" & vbCrLf)
                   cp.ChordsDJList7.Items.Clear()
                   cp.OpenFileDialog15.FileName = listFile
                   Ui.Raise(cp.OpenFileDialog15, "FileOk", New CancelEventArgs())
                   Assert.Equal(New Object() {"C:\CmMusic\a.mp3", "C:\CmMusic\b.mp3"}, cp.ChordsDJList7.Items.Cast(Of Object)().ToArray())
               End Sub)
    End Sub

    <Fact>
    Public Sub SecondPlaylistDialogLoadsTheFileChosenInIt()
        Ui.Run(Sub()
                   Dim cp = Open()
                   Dim listFile = Ui.MakeFile("second-dialog.txt", "C:\CmMusic\second.mp3")
                   cp.ChordsDJList1.Items.Clear()
                   cp.OpenFileDialog9.FileName = Ui.MakeFile("first-dialog.txt", "C:\CmMusic\first.mp3")
                   cp.OpenFileDialog2.FileName = listFile
                   Ui.Raise(cp.OpenFileDialog2, "FileOk", New CancelEventArgs())
                   Assert.Equal(New Object() {"C:\CmMusic\second.mp3"}, cp.ChordsDJList1.Items.Cast(Of Object)().ToArray())
               End Sub)
    End Sub

    <Fact>
    Public Sub DoubleClickInAListPlaysOnlyItsOwnPlayer()
        Ui.Run(Sub()
                   Dim cp = Open()
                   Dim t = Tracks("dbl-", 1)
                   cp.cmplayer4.URL = ""
                   cp.ChordsDJList2.Items.Clear()
                   cp.ChordsDJList5.Items.Clear()
                   Drop(cp.ChordsDJList5, t)
                   Ui.Raise(cp.ChordsDJList5, "MouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 2, 2, 0))
                   Assert.Equal(t(0), cp.cmplayer5.URL)
                   Assert.Equal("", cp.cmplayer4.URL)
                   Assert.Equal("1", cp.trackPlayer5Notplay.Text)    ' its own list's count, not list 2's
               End Sub)
    End Sub

    ' F7 on the globe widget (CreatePic18) plays deck 1 only while the deck is shown.
    <Fact>
    Public Sub F7OnTheGlobePlaysDeck1OnlyWhileItIsShown()
        Ui.Run(Sub()
                   Dim cp = Open()
                   Dim globe = Global.PELNELIA.My.MyProject.Forms.CreatePic18
                   globe.Timer1.Stop()
                   Dim t = Tracks("f7-", 2)
                   cp.RepeatCB1.Checked = False
                   cp.ChordsDJList1.Items.Clear()
                   Drop(cp.ChordsDJList1, t)
                   cp.ChordsDJList1.SelectedIndex = 1
                   cp.ViewReprod1.Checked = False
                   Ui.Raise(globe, "KeyDown", New KeyEventArgs(Keys.F7))
                   Assert.False(Playing(cp.cmplayer1))
                   cp.ViewReprod1.Checked = True
                   Ui.Raise(globe, "KeyDown", New KeyEventArgs(Keys.F7))
                   Assert.Equal(t(1), cp.cmplayer1.URL)
                   Assert.True(Playing(cp.cmplayer1))
               End Sub)
    End Sub
End Class
