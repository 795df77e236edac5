Imports System.Drawing
Imports PELNELIA

' PelneliaSelect, the control panel CPlayer opens with Ctrl+T.
Public Class SelectTests
    ' Shows the control panel as CPlayer's Ctrl+T does, after the program's start.
    Private Shared Function Panel() As PelneliaSelect
        FrameSizerTests.Start()
        Dim p = Global.PELNELIA.My.MyProject.Forms.PelneliaSelect
        p.Show()
        p.WindowState = FormWindowState.Normal
        Return p
    End Function

    ' The harmless `shutdown` of tests/run.sh logs its arguments; Shell() does not wait for it.
    Private Shared Function ShutdownLogHas(ByVal line As String) As Boolean
        Dim log = Environment.GetEnvironmentVariable("SHUTDOWN_LOG")
        For i = 1 To 30
            If File.Exists(log) AndAlso File.ReadAllLines(log).Contains(line) Then Return True
            Threading.Thread.Sleep(100)
        Next
        Return False
    End Function

    <Fact>
    Public Sub LinksViewArrangesTheFramesAndMaxiModeFramesTheMainPicture()
        Ui.Run(Sub()
                   Dim f = Global.PELNELIA.My.MyProject.Forms
                   Dim p = Panel()
                   p.LinksView.Checked = False
                   f.CreatePic1.Location = New Point(300, 300)
                   p.LinksView.Checked = True
                   Assert.Equal(New Point(43, 46), f.CreatePic1.Location)
                   Assert.Equal(New Size(667, 486), f.CreatePic5.Size)
                   Assert.True(f.CPlayer.Visible)
                   Assert.True(f.CreateText5.Visible)
                   Assert.True(p.Visible)
                   p.MaxiMode.Checked = True
                   Assert.True(f.CreatePic1.Panel3.Visible)
                   Assert.Equal(Color.DarkGray, f.CreatePic1.Panel3.BackColor)
                   p.MaxiMode.Checked = False
                   Assert.False(f.CreatePic1.Panel3.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub TimedViewTogglesBetweenLinksAndFacelinks()
        Ui.Run(Sub()
                   Dim f = Global.PELNELIA.My.MyProject.Forms
                   Dim p = Panel()
                   p.LinksView.Checked = True
                   p.ToggleTime.Text = ""
                   p.TimedView.Checked = True
                   Assert.Equal("5", p.ToggleTime.Text)
                   Assert.True(p.Timer1.Enabled)
                   Ui.Raise(p.Timer1, "Tick")
                   Assert.True(p.FacelinksView.Checked)
                   Assert.False(p.LinksView.Checked)
                   Assert.Equal(5 * 60000, p.Timer1.Interval)
                   Ui.Raise(p.Timer1, "Tick")
                   Assert.True(p.LinksView.Checked)
                   Assert.True(f.CPlayer.Visible)
                   p.TimedView.Checked = False
                   Assert.False(p.Timer1.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub ScreenOnePlaysItsListAndStops()
        Ui.Run(Sub()
                   Dim f = Global.PELNELIA.My.MyProject.Forms
                   Dim p = Panel()
                   Ui.Raise(p.ClearPlayLst, "Click")
                   Assert.Equal(0, f.PlayerControl.ListBox1.Items.Count)
                   Assert.Equal("0", p.VideosQty.Text)
                   Ui.Shown.Clear()
                   Ui.Raise(p.VidPlay, "Click")
                   Assert.Contains(Ui.Shown, Function(t) t.Contains("Add Selections to the Playlist"))
                   Dim video = Ui.MakeFile("vidplay\clip.avi")
                   f.PlayerControl.ListBox1.Items.Add(video)     ' as AddVideosArt's file dialog adds it
                   p.VideosQty.Text = "1"
                   p.RepeatVid.Checked = False
                   p.TrackBar1.Value = 40
                   Ui.Raise(p.VidPlay, "Click")
                   Dim screen = f.CreatePic2
                   Assert.True(screen.Visible)
                   Assert.Equal(video, screen.cmplayer1.URL)
                   Assert.Equal(WMPLib.WMPPlayState.wmppsPlaying, screen.cmplayer1.playState)
                   Assert.Equal(40, screen.cmplayer1.settings.volume)
                   Assert.True(screen.Timer5.Enabled)
                   Ui.Raise(p.VidStop, "Click")
                   Assert.Equal("", screen.cmplayer1.URL)
                   Assert.False(screen.Timer5.Enabled)
                   Ui.Raise(p.ClearPlayLst, "Click")
                   Assert.Equal("0", p.VideosQty.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub OneColourAndBorderGoToAllWindows()
        Ui.Run(Sub()
                   Dim f = Global.PELNELIA.My.MyProject.Forms
                   Dim p = Panel()
                   f.PictureFrameSizer.AutomfrmColor.Checked = True
                   p.ColorDialog1.Color = Color.Teal
                   Ui.Answer = DialogResult.OK
                   Ui.Raise(p.ChngInnerFrmClrs, "Click")
                   Assert.False(f.PictureFrameSizer.AutomfrmColor.Checked)
                   Assert.Equal(Color.Teal.ToArgb(), f.CreatePic1.Panel1.BackColor.ToArgb())
                   Assert.Equal(Color.Teal.ToArgb(), f.CreatePic16.Panel4.BackColor.ToArgb())
                   Assert.Equal(Color.Teal.ToArgb(), f.FaceCMLogo.Panel2.BackColor.ToArgb())
                   Ui.Raise(p.BorderStyle1, "Click")
                   Assert.Equal(BorderStyle.Fixed3D, f.CreatePic7.Panel1.BorderStyle)
                   Ui.Raise(p.BorderStyleNone, "Click")
                   Assert.Equal(BorderStyle.None, f.CreatePic7.Panel1.BorderStyle)
                   f.CreatePic9.Panel2.Visible = False
                   Ui.Raise(p.CPanelsOn, "Click")
                   Assert.True(f.CreatePic9.Panel2.Visible)
                   Ui.Raise(p.CPanelsOFF, "Click")
                   Assert.False(f.CreatePic9.Panel2.Visible)
               End Sub)
    End Sub

    ' The audio mix loop's fades stop at 0 and at 100 also when they start there: screen one muted
    ' and screen two raised during a hold, and screen one's fade up that AudioMix starts below 100
    ' and then sets to 100 itself.
    <Fact>
    Public Sub AudioMixFadesStopAtSilenceAndAtFullVolume()
        Ui.Run(Sub()
                   Dim p = Panel()
                   p.AudioMix.Checked = False
                   p.TrackBar1.Value = 0
                   p.TrackBar2.Value = 100
                   Ui.Raise(p.Timer352, "Tick")
                   Ui.Raise(p.Timer341, "Tick")
                   Ui.Raise(p.Timer34, "Tick")
                   Assert.False(p.Timer341.Enabled)
                   Assert.True(p.Timer353.Enabled)
                   Assert.False(p.Timer34.Enabled)
                   p.Timer353.Stop()
                   p.TrackBar1.Value = 40
                   p.AudioMix.Checked = True
                   Ui.Raise(p.Timer33, "Tick")
                   Assert.False(p.Timer33.Enabled)
                   p.AudioMix.Checked = False
               End Sub)
    End Sub

    <Fact>
    Public Sub TextWindowIsShownWrittenAndHidden()
        Ui.Run(Sub()
                   Dim f = Global.PELNELIA.My.MyProject.Forms
                   Dim p = Panel()
                   p.TxtOption.Text = "12"
                   Ui.Raise(p.TxtCloser, "Click")
                   Assert.True(f.CreateText12.Visible)
                   p.ChngPoPoutTxt.Text = "Buenos dias"
                   Assert.Equal("Buenos dias", f.CreateText12.Text1.Text)
                   Ui.Raise(p.TxtViewer, "Click")
                   Assert.False(f.CreateText12.Visible)
                   p.TxtOption.Text = "16"
                   Ui.Shown.Clear()
                   Ui.Raise(p.TxtCloser, "Click")
                   Assert.Contains(Ui.Shown, Function(t) t.Contains("1 - 15"))
               End Sub)
    End Sub

    <Fact>
    Public Sub FacelinksShowTheWidgetsAndHideTheMediaCentreUntilLinksView()
        Ui.Run(Sub()
                   Dim f = Global.PELNELIA.My.MyProject.Forms
                   Dim p = Panel()
                   p.FacelinksView.Checked = False
                   p.LinksView.Checked = True
                   p.FacelinksView.Checked = True                ' speaks its hint, then hides the panel
                   Assert.False(p.LinksView.Checked)
                   Assert.True(f.CreatePic21.Visible)
                   Assert.True(f.VoiceWidget.Visible)
                   Assert.False(f.CPlayer.Visible)
                   Assert.False(p.Visible)
                   p.LinksView.Checked = True
                   Assert.True(f.CPlayer.Visible)
                   Assert.True(p.Visible)
                   Assert.False(f.CreatePic21.Visible)
                   Ui.Raise(p.VoicePic, "Click")
                   Assert.True(p.VoiceActive.Checked)
               End Sub)
    End Sub

    <Fact>
    Public Sub DecliningTheShutdownCancelsItWithShutdownSlashA()
        Ui.Run(Sub()
                   Dim p = Panel()
                   p.UserTime.Text = "90"
                   Assert.Equal("90", p.TimerVal.Text)
                   Ui.Answer = DialogResult.No
                   Ui.Raise(p.ComputerShutdown, "Click")
                   Ui.Answer = DialogResult.OK
                   Assert.False(p.ComputerShutdown.Checked)
                   Assert.True(ShutdownLogHas("shutdown /a"))
                   Ui.Answer = DialogResult.Yes
                   Ui.Raise(p.ComputerShutdown, "Click")
                   Ui.Answer = DialogResult.OK
                   Assert.True(p.ComputerShutdown.Checked)
                   p.ComputerShutdown.Checked = False
               End Sub)
    End Sub

    ' Screen 3's random play can land on the last video of its list.
    <Fact>
    Public Sub RandomPlayOnScreenThreeReachesTheLastVideo()
        Ui.Run(Sub()
                   Dim f = Global.PELNELIA.My.MyProject.Forms
                   Dim p = Panel()
                   f.PlayerControl.ListBox3.Items.Clear()
                   f.PlayerControl.ListBox3.Items.AddRange(New Object() {Ui.MakeFile("randomvideos/a.avi"), Ui.MakeFile("randomvideos/b.avi")})
                   p.VideosQty3.Text = "2"
                   p.RepeatVid3.Checked = False
                   Dim seen As New HashSet(Of Integer)
                   For i = 1 To 40
                       Ui.Raise(p.VidPlay3, "Click")
                       seen.Add(f.PlayerControl.ListBox3.SelectedIndex)
                   Next
                   Ui.Raise(p.VidStop3, "Click")
                   Assert.Contains(1, seen)
               End Sub)
    End Sub

    ' Screen one's play after the remote that held its list was closed (the count still says 2)
    ' plays nothing and stops quietly.
    <Fact>
    Public Sub ScreenOnePlayAfterItsListWasClosedStopsQuietly()
        Ui.Run(Sub()
                   Dim f = Global.PELNELIA.My.MyProject.Forms
                   Dim p = Panel()
                   Ui.Raise(f.CPlayer.CollageSenderOn, "Click")
                   f.PlayerControl.ListBox1.Items.Clear()
                   f.PlayerControl.ListBox1.Items.AddRange(New Object() {Ui.MakeFile("vidclosed/a.avi"), Ui.MakeFile("vidclosed/b.avi")})
                   p.VideosQty.Text = "2"                        ' as AddVideosArt's file dialog shows it
                   p.RepeatVid.Checked = False
                   Ui.Raise(f.PlayerControl.poweroff, "Click")
                   Assert.Equal(0, f.PlayerControl.ListBox1.Items.Count)
                   Ui.Raise(p.VidPlay, "Click")                  ' an exception out of the click fails the test
                   Ui.Raise(p.VidStop, "Click")
               End Sub)
    End Sub

    ' Picture Solo hides CreatePic5 with the other windows; ending it shows CreatePic5 again.
    <Fact>
    Public Sub PictureSoloGivesBackTheWindowsItHid()
        Ui.Run(Sub()
                   Dim f = Global.PELNELIA.My.MyProject.Forms
                   Dim p = Panel()
                   f.CreatePic5.Show()
                   p.PictureSolo.Checked = True
                   Assert.False(f.CreatePic5.Visible)
                   p.PictureSolo.Checked = False
                   Assert.False(p.Timer8.Enabled)
                   Assert.True(f.CreatePic5.Visible)
                   Assert.True(f.CreatePic4.Visible)
               End Sub)
    End Sub
End Class
