' Scan keeps a list of web links as a text file and fades the chosen players.
Public Class ScanTests

    <Fact>
    Public Sub TheLinksAreSavedToATextFileAndLoadedBack()
        Dim list = Path.Combine(Ui.Scratch, "links/mylinks.txt")
        Directory.CreateDirectory(Path.GetDirectoryName(list))
        Ui.Run(Sub()
                   Dim f = Global.PELNELIA.My.MyProject.Forms.Scan
                   f.TransferGroupBox.Items.Clear()
                   f.TransferGroupBox.Items.AddRange({"news-one.example", "news-two.example"})
                   f.SaveFileDialog2.FileName = list
                   Ui.Raise(f.SaveFileDialog2, "FileOk", New ComponentModel.CancelEventArgs())
                   Assert.Equal({"news-one.example", "news-two.example"}, File.ReadAllLines(list))
                   Assert.Equal(list, f.SavedLinks.Text)

                   File.AppendAllText(list, vbCrLf & "   " & vbCrLf & "news-three.example")
                   f.TransferGroupBox.Items.Clear()
                   f.OpenFileDialog10.FileName = list
                   Ui.Raise(f.OpenFileDialog10, "FileOk", New ComponentModel.CancelEventArgs())
                   Assert.Equal({"news-one.example", "news-two.example", "news-three.example"}, f.TransferGroupBox.Items.Cast(Of String)())
                   Assert.Equal("3", f.TransferPiclistboxLbQty.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheSavedFileIsKeptForStartupOnlyWithAYes()
        Ui.Run(Sub()
                   Dim f = Global.PELNELIA.My.MyProject.Forms.Scan
                   f.DefaultLoadList.Checked = False
                   f.SavedLinks.Text = "C:\CmFiles\links.txt"
                   Ui.Answer = DialogResult.Yes
                   f.DefaultLoadList.Checked = True
                   Assert.Equal("C:\CmFiles\links.txt", Global.PELNELIA.My.MySettings.Default.LoadList)
                   f.DefaultLoadList.Checked = False
                   Ui.Answer = DialogResult.No
                   f.DefaultLoadList.Checked = True
                   Ui.Answer = DialogResult.OK
                   Assert.Equal("", Global.PELNELIA.My.MySettings.Default.LoadList)
                   Assert.False(f.DefaultLoadList.Checked)
               End Sub)
    End Sub

    ' The file kept for startup is empty, or deleted since: CPlayer's start still runs to its
    ' end, where it marks the screen loaded (a close clears the mark) and restores the window
    ' from the minimized state it starts in.
    <Fact>
    Public Sub AnEmptyOrDeletedSavedFileStillLetsThePlayerStart()
        Ui.Run(Sub()
                   Dim menu = Global.PELNELIA.My.MyProject.Forms.Menu
                   Dim cp = Global.PELNELIA.My.MyProject.Forms.CPlayer
                   Dim settings = Global.PELNELIA.My.MySettings.Default
                   If Not menu.Visible Then menu.Show()
                   If Not cp.Visible Then Ui.Raise(menu.DoorUnlock, "Click")
                   settings.LoadList = Ui.MakeFile("empty-links.txt", "")
                   settings.LoadScreen = Nothing
                   cp.CPlayer_Load(cp, EventArgs.Empty)
                   ' Run on a window already shown, the start hides it (Show does not follow as
                   ' on a first opening), and the later tests need it shown.
                   cp.Show()
                   Assert.Equal("Loaded", settings.LoadScreen)
                   settings.LoadList = Ui.MakeFile("deleted-links.txt", "news-one.example")
                   File.Delete(settings.LoadList)
                   settings.LoadScreen = Nothing
                   cp.WindowState = FormWindowState.Minimized
                   cp.CPlayer_Load(cp, EventArgs.Empty)
                   cp.Show()
                   settings.LoadList = ""
                   Assert.Equal("Loaded", settings.LoadScreen)
                   Assert.Equal(FormWindowState.Normal, cp.WindowState)
               End Sub)
    End Sub

    <Fact>
    Public Sub ThePaidVersionButtonsOnlyShowTheirNotice()
        Ui.Run(Sub()
                   Dim f = Global.PELNELIA.My.MyProject.Forms.Scan
                   f.TransferGroupBox.Items.Clear()
                   f.TransferGroupBox.Items.Add("kept.example")
                   For Each b In New Control() {f.SaveLinks, f.OpenLinks, f.AddLinks, f.ToAddWebLinks, f.AddDifferentLnks, f.EliminarLosEnlaces, f.ToLoadPelneliaSel}
                       Ui.Shown.Clear()
                       Ui.Raise(b, "Click")
                       Assert.Contains(Ui.Shown, Function(s) s.Contains("Paid Version"))
                   Next
                   Assert.Equal({"kept.example"}, f.TransferGroupBox.Items.Cast(Of String)())
               End Sub)
    End Sub

    <Fact>
    Public Sub ScanFadesTheChosenPlayersAndStopScanEndsIt()
        Ui.Run(Sub()
                   Dim f = Global.PELNELIA.My.MyProject.Forms.Scan
                   Dim cp = Global.PELNELIA.My.MyProject.Forms.CPlayer
                   cp.VolumeSlidTwoP.Checked = False
                   cp.VolumeSlidMainP.Checked = False
                   cp.VolumeSlidEightP.Checked = True
                   ' Player 1's slider on OPTIONS MENU I at 100: no fade-up (Timer33) is started.
                   Global.PELNELIA.My.MyProject.Forms.CreatePic15.TrackBar1.Value = 100
                   Ui.Raise(f.ScanBtn, "MouseClick", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
                   Assert.True(cp.Timer352.Enabled)
                   Assert.False(cp.Timer33.Enabled)
                   Assert.False(f.ScanBtn.Visible)
                   Ui.Raise(cp.Timer352, "Tick")
                   Ui.Raise(cp.Timer341, "Tick")
                   Ui.Raise(cp.Timer34, "Tick")
                   Assert.True(Global.PELNELIA.My.MyProject.Forms.CreatePic15.TrackBar1.Value < 100)
                   Assert.True(cp.TrackBar2.Value > 0)
                   Assert.Equal(cp.TrackBar2.Value, cp.cmplayer2.settings.volume)

                   Ui.Raise(f.StopScanBtn, "Click")
                   Assert.False(cp.Timer341.Enabled)
                   Assert.False(cp.Timer352.Enabled)
                   Assert.True(f.ScanBtn.Visible)
                   Assert.False(f.StopScanBtn.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub WithNoPlayersChosenTheScanAsksForThem()
        Ui.Run(Sub()
                   Dim f = Global.PELNELIA.My.MyProject.Forms.Scan
                   Dim cp = Global.PELNELIA.My.MyProject.Forms.CPlayer
                   cp.VolumeSlidTwoP.Checked = False
                   cp.VolumeSlidEightP.Checked = False
                   cp.VolumeSlidMainP.Checked = False
                   ' Player 1's slider off 100 would start its fade-up if the scan went on.
                   Dim slider = Global.PELNELIA.My.MyProject.Forms.CreatePic15.TrackBar1
                   slider.Value = 60
                   cp.Timer33.Stop()
                   Ui.Shown.Clear()
                   Ui.Raise(f.ScanBtn, "MouseClick", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
                   Dim started = cp.Timer33.Enabled
                   cp.Timer33.Stop()
                   slider.Value = 100
                   Assert.Contains(Ui.Shown, Function(s) s.Contains("Select the Players"))
                   Assert.True(f.ScanBtn.Visible)
                   Assert.False(started)
               End Sub)
    End Sub

    <Fact>
    Public Sub ScanCloseClosesTheWindow()
        Ui.Run(Sub()
                   Dim f = Global.PELNELIA.My.MyProject.Forms.Scan
                   f.Show()
                   Assert.True(f.Visible)
                   Ui.Raise(f.ScanClose, "Click")
                   Assert.False(f.Visible)
               End Sub)
    End Sub
End Class
