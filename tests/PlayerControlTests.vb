' PlayerControl, the selections sender opened from CPlayer's SelectPlayerToSend: it sends a
' file list to chosen players or opens the files, and holds the compact remote for player 1.
Public Class PlayerControlTests
    Private Shared ReadOnly Property PC As Global.PELNELIA.PlayerControl
        Get
            Return Global.PELNELIA.My.MyProject.Forms.PlayerControl
        End Get
    End Property

    Private Shared ReadOnly Property CPlayer As Global.PELNELIA.CPlayer
        Get
            Return Global.PELNELIA.My.MyProject.Forms.CPlayer
        End Get
    End Property

    ' CPlayer is opened as the program opens it, from Menu (once per process).
    Private Shared Sub StartCPlayer()
        If Not Global.PELNELIA.My.MyProject.Forms.CPlayer.Visible Then
            Global.PELNELIA.My.MyProject.Forms.Menu.Show()
            Ui.Raise(Global.PELNELIA.My.MyProject.Forms.Menu.AccessCMdia, "Click")
        End If
    End Sub

    ' Opens the sender as CPlayer does and clears what earlier tests left.
    Private Shared Sub Open()
        StartCPlayer()
        Ui.Raise(CPlayer.SelectPlayerToSend, "Click")
        PC.theprocessor.Checked = False
        For Each b In {PC.SelectPlayer1, PC.SelectPlayer2, PC.SelectPlayer3, PC.SelectPlayer4, PC.SelectPlayer5,
                       PC.SelectPlayer6, PC.SelectPlayer7, PC.SelectPlayer8, PC.SelectMainPlayer, PC.MonitorMainPlayer}
            b.Checked = False
        Next
        Ui.Raise(PC.ClearSelecFiles, "Click")
        CPlayer.ChordsDJList1.Items.Clear()
        CPlayer.ChordsDJList2.Items.Clear()
    End Sub

    Private Shared Function Drop(ParamArray files() As String) As DragEventArgs
        Return New DragEventArgs(New DataObject(DataFormats.FileDrop, files), 0, 0, 0, DragDropEffects.All, DragDropEffects.All)
    End Function

    Private Shared Function DoubleClick() As MouseEventArgs
        Return New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0)
    End Function

    <Fact>
    Public Sub FilesDroppedOnAListAreSentToTheChosenPlayers()
        Ui.Run(Sub()
                   Open()
                   Assert.True(PC.Visible)
                   Dim a = Ui.MakeFile("send/a.mp3")
                   Dim b = Ui.MakeFile("send/b.mp3")
                   Ui.Raise(PC.SenderGroupBoxA, "DragDrop", Drop(a, b))
                   Assert.Equal("2", PC.PiclistboxLbQtyA.Text)
                   PC.SelectPlayer2.Checked = True
                   PC.SenderGroupBoxA.SelectedIndex = 1
                   Ui.Raise(PC.SenderGroupBoxA, "MouseDoubleClick", DoubleClick())
                   Assert.Equal({b}, CPlayer.ChordsDJList2.Items.Cast(Of String)().ToArray())
                   Assert.Equal(0, CPlayer.ChordsDJList2.SelectedIndex)
                   ' SelectPlayer1 was cleared first: only the chosen player gets the file.
                   Assert.Equal(0, CPlayer.ChordsDJList1.Items.Count)
               End Sub)
    End Sub

    ' Each list of the family sends its own selection, whichever list was filled first.
    <Fact>
    Public Sub EveryListSendsItsOwnSelection()
        Ui.Run(Sub()
                   Open()
                   Dim m = Ui.MakeFile("send/main.mp3")
                   Dim g = Ui.MakeFile("send/g.mp3")
                   Ui.Raise(PC.SenderListBox, "DragDrop", Drop(m))
                   Ui.Raise(PC.SenderGroupBoxG, "DragDrop", Drop(g))
                   PC.SelectPlayer1.Checked = True
                   Ui.Raise(PC.SenderGroupBoxG, "MouseDoubleClick", DoubleClick())
                   Ui.Raise(PC.SenderListBox, "MouseDoubleClick", DoubleClick())
                   Assert.Equal({g, m}, CPlayer.ChordsDJList1.Items.Cast(Of String)().ToArray())
                   Assert.Equal("1", PC.PiclistboxLbQtyg.Text)
               End Sub)
    End Sub

    ' Each selection label adds its own text to the chosen players.
    <Fact>
    Public Sub EverySelectionLabelAddsItsOwnText()
        Ui.Run(Sub()
                   Open()
                   PC.StartSelectionsRoutine.Checked = True
                   PC.SelectPlayer1.Checked = True
                   CPlayer.ASelectText.Text = "first"
                   CPlayer.ASelectText2.Text = "second"
                   CPlayer.ASelectText3.Text = "third"
                   Ui.Raise(CPlayer.ASelectText2, "MouseDoubleClick", DoubleClick())
                   Ui.Raise(CPlayer.ASelectText3, "MouseDoubleClick", DoubleClick())
                   PC.StartSelectionsRoutine.Checked = False
                   Assert.Equal({"second", "third"}, CPlayer.ChordsDJList1.Items.Cast(Of String)().ToArray())
               End Sub)
    End Sub

    ' Open mode: the file goes to the system, not to a player; a file that cannot be opened
    ' is told. Choosing a player again leaves open mode.
    <Fact>
    Public Sub OpenModeHandsTheFileToTheSystemInsteadOfThePlayers()
        Ui.Run(Sub()
                   Open()
                   PC.SelectPlayer1.Checked = True
                   PC.theprocessor.Checked = True
                   Assert.False(PC.SelectPlayer1.Checked)
                   Ui.Raise(PC.SenderGroupBoxH, "DragDrop", Drop(Path.Combine(Ui.Scratch, "send", "missing.xyz")))
                   Ui.Shown.Clear()
                   Ui.Raise(PC.SenderGroupBoxH, "MouseDoubleClick", DoubleClick())
                   Assert.Contains(Ui.Shown, Function(s) s.Contains("Please try with another file"))
                   Assert.Equal(0, CPlayer.ChordsDJList1.Items.Count)
                   PC.SelectPlayer3.Checked = True
                   Assert.False(PC.theprocessor.Checked)
               End Sub)
    End Sub

    ' The main list is saved one path a line and a saved list is loaded back.
    <Fact>
    Public Sub MainListIsSavedAndLoadedAsText()
        Ui.Run(Sub()
                   Open()
                   Dim a = Ui.MakeFile("send/x.mp3")
                   Dim b = Ui.MakeFile("send/y.mp3")
                   Ui.Raise(PC.SenderListBox, "DragDrop", Drop(a, b))
                   Dim saved = Path.Combine(Ui.Scratch, "send", "list1.txt")
                   PC.SaveFileDialog1.FileName = saved
                   Ui.Raise(PC.SaveFileDialog1, "FileOk", New ComponentModel.CancelEventArgs())
                   Assert.Equal({a, b}, File.ReadAllLines(saved))
                   Ui.Raise(PC.ClearSelecFiles, "Click")
                   PC.OpenFileDialog2.FileName = saved
                   Ui.Raise(PC.OpenFileDialog2, "FileOk", New ComponentModel.CancelEventArgs())
                   Assert.Equal({a, b}, PC.SenderListBox.Items.Cast(Of String)().ToArray())
                   Assert.Equal("2", PC.PiclistboxLbQty1.Text)
               End Sub)
    End Sub

    ' CPlayer's selections collage fills the sender's lists from Music even with no C:\CmMusic
    ' folder, selects each list's first file and shows its count.
    <Fact>
    Public Sub SelectionsCollageWithoutCmMusicCountsAndSelectsTheLists()
        Ui.Run(Sub()
                   Open()
                   Ui.UserFolders()
                   Dim song = Ui.MakeFile("Music/collage.mp3")
                   Dim away = Directory.Exists("C:\CmMusic")
                   If away Then Directory.Move("C:\CmMusic", "C:\CmMusic-away")
                   PC.PiclistboxLbQty1.Text = "" : PC.PiclistboxLbQtyi.Text = ""
                   Dim state = CPlayer.WindowState
                   Try
                       Ui.Raise(CPlayer.SelectionsCollage, "Click")
                       Assert.Contains(song, PC.SenderListBox.Items.Cast(Of String)())
                       Assert.Equal(0, PC.SenderListBox.SelectedIndex)
                       Assert.Equal(CStr(PC.SenderListBox.Items.Count), PC.PiclistboxLbQty1.Text)
                       Assert.Equal(CStr(PC.SenderGroupBoxi.Items.Count), PC.PiclistboxLbQtyi.Text)
                   Finally
                       File.Delete(song)
                       If away Then Directory.Move("C:\CmMusic-away", "C:\CmMusic")
                       Ui.Raise(CPlayer.SelectionsCollageOff, "Click")
                       PC.StartSelectionsRoutine.Checked = False
                       CPlayer.WindowState = state
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub CompactRemoteStepsPlayer1ThroughItsList()
        Ui.Run(Sub()
                   Open()
                   Dim a = Ui.MakeFile("remote/a.mp3")
                   Dim b = Ui.MakeFile("remote/b.mp3")
                   CPlayer.ChordsDJList1.Items.AddRange({a, b})
                   CPlayer.ChordsDJList1.SelectedIndex = 0
                   ' Each step takes player 1's slider on OPTIONS MENU I (no fade-up moving it).
                   Dim slider = Global.PELNELIA.My.MyProject.Forms.CreatePic15.TrackBar1
                   CPlayer.Timer33.Stop()
                   slider.Value = 70
                   Ui.Raise(PC.fowardselec1, "Click")
                   Assert.Equal(b, CPlayer.cmplayer1.URL)
                   Assert.Equal("2", CPlayer.indexingNum1.Text)
                   Assert.Equal(70, CPlayer.cmplayer1.settings.volume)
                   ' On the last entry a further step leaves the track as it is.
                   Ui.Raise(PC.fowardselec1, "Click")
                   Assert.Equal(b, CPlayer.cmplayer1.URL)
                   Ui.Raise(PC.backselec1, "Click")
                   Assert.Equal(a, CPlayer.cmplayer1.URL)
                   Assert.Equal(70, CPlayer.cmplayer1.settings.volume)
                   slider.Value = 100
                   Ui.Raise(PC.stopselec, "Click")
                   Assert.Equal("", CPlayer.cmplayer1.URL)
               End Sub)
    End Sub

    ' Collapsing the remote while its group and controls still open stops the opening, so both
    ' settle closed.
    <Fact>
    Public Sub RemoteCollapsedWhileOpeningSettlesClosed()
        Ui.Run(Sub()
                   Open()
                   PC.PlayerGroup1.Height = 45
                   PC.playergrpcontrls.Height = 38
                   Ui.Raise(PC.songsearch, "Click")
                   Ui.Raise(PC.Timer50, "Tick")
                   Ui.Raise(PC.Timer81, "Tick")
                   Ui.Raise(PC.GroupUp, "Click")
                   Assert.False(PC.Timer50.Enabled)
                   Assert.False(PC.Timer81.Enabled)
                   While PC.Timer51.Enabled
                       Ui.Raise(PC.Timer51, "Tick")
                   End While
                   While PC.Timer89.Enabled
                       Ui.Raise(PC.Timer89, "Tick")
                   End While
                   Assert.Equal(45, PC.PlayerGroup1.Height)
                   Assert.Equal(38, PC.playergrpcontrls.Height)
               End Sub)
    End Sub

    ' The moving texts follow AddMovToTxtPopOuts, as the other windows that start them expect.
    <Fact>
    Public Sub MovingTextsFollowTheirBox()
        Ui.Run(Sub()
                   Open()
                   Global.PELNELIA.My.MyProject.Forms.CreateText1.Location = New Drawing.Point(10, 15)
                   PC.AddMovToTxtPopOuts.Checked = True
                   Assert.True(PC.Timer368.Enabled)
                   Ui.Raise(PC.Timer368, "Tick")
                   Assert.NotEqual(New Drawing.Point(10, 15), Global.PELNELIA.My.MyProject.Forms.CreateText1.Location)
                   PC.AddMovToTxtPopOuts.Checked = False
                   Assert.False(PC.Timer368.Enabled)
               End Sub)
    End Sub
End Class
