Imports System.ComponentModel
Imports System.Net.Sockets

' CPlayer's automation: action codes, the date and time tasks of Timer98,
' e-mail, shutdown, reminders, mouse programs, recording, sounds and the user guide.
Public Class AutomationTests
    ' The harmless `shutdown` of tests/run.sh logs its arguments here; Shell() does not wait.
    Private Shared Function ShutdownLogHas(ByVal line As String) As Boolean
        Dim log = Environment.GetEnvironmentVariable("SHUTDOWN_LOG")
        For i = 1 To 30
            If File.Exists(log) AndAlso File.ReadAllLines(log).Contains(line) Then Return True
            Threading.Thread.Sleep(100)
        Next
        Return False
    End Function

    ' A task of the date and time grid, slot 1, set for the given moment with the given code.
    Private Shared Sub SetTask1(ByVal cp As Global.PELNELIA.CPlayer, ByVal moment As Date, ByVal code As String)
        cp.TaTmeChckBox1.Checked = False
        cp.TAOpTtimeBox1.Text = code
        cp.TAdateBox1.Text = moment.Date.ToString("d")
        cp.TAtimeBox1.Text = moment.ToString("T")
        cp.TaTmeChckBox1.Checked = True
    End Sub

    ' When the chosen song comes up on player 1, its action runs once (code 6: reminder).
    <Fact>
    Public Sub SongActionRunsWhenTheChosenSongComesUp()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   Dim song = Ui.MakeFile("songtrigger/song.mp3")
                   cp.ChordsDJList1.Items.Clear()
                   cp.ChordsDJList1.Items.Add(song)
                   cp.ChordsDJList1.SelectedIndex = 0
                   cp.SongTransitSaver.Text = song
                   cp.OPTSearchBox1.Text = "6"
                   cp.SongFunctionsCheckBox.Checked = True
                   Global.PELNELIA.My.MyProject.Forms.MessageBoard.Hide()
                   cp.RemindMeTBox.Text = "Song reminder"
                   cp.PlayerSs1.Checked = True
                   cp.AutomaticSProgRepeat.Checked = False
                   cp.schkActivatebox1.Checked = True
                   Ui.Raise(cp.Timer1, "Tick")
                   Dim board = Global.PELNELIA.My.MyProject.Forms.MessageBoard
                   Assert.True(board.Visible)
                   Assert.Equal("Song reminder", board.RemindMeTBox.Text)
                   Assert.False(cp.schkActivatebox1.Checked)
                   Assert.True(cp.SongFunctionsCheckBox.Checked)
               End Sub)
    End Sub

    ' The second song trigger runs its own action (code 5: start the player typed in the
    ' player box) when its song comes up.
    <Fact>
    Public Sub SecondSongActionStartsTheTypedPlayer()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   Dim song = Ui.MakeFile("songtrigger/second.mp3")
                   Dim other = Ui.MakeFile("songtrigger/player2.mp3")
                   cp.ChordsDJList1.Items.Clear()
                   cp.ChordsDJList1.Items.Add(song)
                   cp.ChordsDJList1.SelectedIndex = 0
                   cp.ChordsDJList2.Items.Clear()
                   cp.ChordsDJList2.Items.Add(other)
                   cp.ChordsDJList2.SelectedIndex = 0
                   cp.cmplayer2.URL = ""
                   cp.SongTransitSaver2.Text = song
                   cp.OPTSearchBox2.Text = "5"
                   cp.PlayerStartInput.Text = "2"
                   cp.SongFunctionsCheckBox.Checked = True
                   cp.schkActivatebox1.Checked = False
                   cp.PlayerSF1b.Checked = True
                   cp.AutomaticSProgRepeat.Checked = False
                   cp.AutomaticSProgRepeat2.Checked = False
                   cp.schkActivatebox2.Checked = True
                   Ui.Raise(cp.Timer1, "Tick")
                   Assert.Equal(other, cp.cmplayer2.URL)
                   Assert.False(cp.schkActivatebox2.Checked)
                   cp.PlayerSF1b.Checked = False
               End Sub)
    End Sub

    ' The second index slot finds the typed position in the list and then shows the position
    ' the list was on, read back from its own saved setting.
    <Fact>
    Public Sub SecondIndexSlotShowsThePositionTheListWasOn()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   cp.ChordsDJList1.Items.Clear()
                   cp.ChordsDJList1.Items.AddRange({"index1.mp3", "index2.mp3", "index3.mp3", "index4.mp3", "index5.mp3"})
                   cp.ChordsDJList1.SelectedIndex = 1
                   Global.PELNELIA.My.MySettings.Default.IndexSaver1 = "4"    ' left by the first slot
                   cp.StartPlayer.Checked = False
                   cp.indexBox2.Text = "4"
                   cp.IndexChkActivateBox1.Checked = True
                   cp.IndexChkActivateBox2.Checked = True
                   cp.PlayerIS1b.Checked = True
                   Ui.Raise(cp.IndexReprogramBtn2, "Click")
                   cp.PlayerIS1b.Checked = False
                   cp.IndexChkActivateBox2.Checked = False
                   cp.IndexChkActivateBox1.Checked = False
                   cp.IndexSongFunctionsCheckbox.Checked = False
                   Assert.Equal("index4.mp3", cp.IndexTransitSaver2.Text)
                   Assert.Equal("2", cp.CurrentIndex2.Text)
                   Assert.Equal(1, cp.ChordsDJList1.SelectedIndex)
               End Sub)
    End Sub

    ' The find-and-play player box takes player 8 without a notice, warns on letters,
    ' and can be emptied to type another number.
    <Fact>
    Public Sub PlayerBoxTakesPlayer8AndWarnsOnLetters()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   Ui.Shown.Clear()
                   cp.findandplayselection.Text = "8"
                   Assert.DoesNotContain(Ui.Shown, Function(t) t.Contains("de Reproductor desde"))
                   cp.findandplayselection.Text = ""
                   Assert.DoesNotContain(Ui.Shown, Function(t) t.Contains("de Reproductor desde"))
                   cp.findandplayselection.Text = "x"
                   Assert.Contains(Ui.Shown, Function(t) t.Contains("de Reproductor desde"))
                   cp.findandplayselection.Text = ""
               End Sub)
    End Sub

    ' Each group of player boxes (song b, picture, picture b, index, index b) holds one
    ' choice; ticking another box of the group moves the tick to it.
    <Fact>
    Public Sub TickingAnotherPlayerBoxMovesTheChoiceToIt()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   For Each pair In New CheckBox()() {New CheckBox() {cp.PlayerSF5b, cp.PlayerSF8b},
                           New CheckBox() {cp.PlayerFS2, cp.PlayerFS7}, New CheckBox() {cp.PlayerFS6b, cp.PlayerFS1b},
                           New CheckBox() {cp.PlayerIS3, cp.PlayerIS8}, New CheckBox() {cp.PlayerIS4b, cp.PlayerIS2b},
                           New CheckBox() {cp.PlayerIS6b, cp.PlayerIS8b}}
                       pair(0).Checked = True
                       pair(1).Checked = True
                       Assert.True(pair(1).Checked, pair(1).Name)
                       Assert.False(pair(0).Checked, pair(0).Name)
                       pair(1).Checked = False
                   Next
               End Sub)
    End Sub

    ' A task set a moment ahead runs its action when Timer98 ticks after that moment
    ' (code 1: shutdown in 60 s), once.
    <Fact>
    Public Sub DateTimeTaskRunsItsActionWhenItsMomentComes()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   cp.ShutDownOpt.Checked = True
                   SetTask1(cp, Now.AddSeconds(2), "1")
                   Assert.True(cp.Timer98.Enabled)
                   Ui.Raise(cp.Timer98, "Tick")
                   Assert.True(cp.TaTmeChckBox1.Checked)
                   Threading.Thread.Sleep(2500)
                   Ui.Raise(cp.Timer98, "Tick")
                   Assert.True(ShutdownLogHas("shutdown -s -t 60"))
                   Assert.False(cp.TaTmeChckBox1.Checked)
                   Assert.False(cp.TaDtChckBox1.Checked)
                   Assert.Equal("1", cp.functionNum1.Text)
                   cp.ShutDownOpt.Checked = False
               End Sub)
    End Sub

    ' A task falls due when its date and time are not later than now, whatever the
    ' date's day; text that is no date or time never falls due.
    <Fact>
    Public Sub TasksFallDueOnlyOnceTheirDateAndTimeHaveCome()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   cp.PlayAllPlayrsSimult.Checked = False
                   cp.TaTmeChckBox2.Checked = False
                   cp.TAOpTtimeBox2.Text = "0"
                   cp.TAdateBox2.Text = Today.AddDays(-1).ToString("d")
                   cp.TAtimeBox2.Text = "23:59"
                   cp.TaTmeChckBox2.Checked = True
                   cp.TaTmeChckBox3.Checked = False
                   cp.TAOpTtimeBox3.Text = "0"
                   cp.TAdateBox3.Text = Today.AddDays(1).ToString("d")
                   cp.TAtimeBox3.Text = "00:00"
                   cp.TaTmeChckBox3.Checked = True
                   cp.TaTmeChckBox4.Checked = False
                   cp.TAOpTtimeBox4.Text = "0"
                   cp.TAdateBox4.Text = "00-00-0000"
                   cp.TAtimeBox4.Text = "0:00:00"
                   cp.TaTmeChckBox4.Checked = True
                   Ui.Raise(cp.Timer98, "Tick")
                   Assert.False(cp.TaTmeChckBox2.Checked)
                   Assert.True(cp.TaTmeChckBox3.Checked)
                   Assert.True(cp.TaTmeChckBox4.Checked)
                   cp.TaTmeChckBox3.Checked = False
                   cp.TaTmeChckBox4.Checked = False
               End Sub)
    End Sub

    ' The shutdown codes run only with their option ticked (code 2: restart).
    <Fact>
    Public Sub ShutdownCodesRunOnlyWithTheirOptionTicked()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   cp.RestartOpt.Checked = False
                   SetTask1(cp, Now.AddMinutes(-1), "2")
                   Ui.Raise(cp.Timer98, "Tick")
                   Assert.False(cp.TaTmeChckBox1.Checked)
                   Assert.False(ShutdownLogHas("shutdown -r -t 60"))
                   cp.RestartOpt.Checked = True
                   SetTask1(cp, Now.AddMinutes(-1), "2")
                   Ui.Raise(cp.Timer98, "Tick")
                   Assert.True(ShutdownLogHas("shutdown -r -t 60"))
                   cp.RestartOpt.Checked = False
               End Sub)
    End Sub

    ' An action code outside 0-15 typed into a task is refused with a notice.
    <Fact>
    Public Sub TaskActionCodeOutsideTheTableIsRefused()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   Ui.Shown.Clear()
                   cp.TAOpTtimeBox1.Text = "16"
                   Assert.Contains(Ui.Shown, Function(s) s.Contains("Enter an Action from: 0 - 15."))
                   Ui.Shown.Clear()
                   cp.DateTimeFunctionsCheckBox.Checked = True
                   cp.TAOpTtimeBox1.Text = "15"
                   Assert.DoesNotContain(Ui.Shown, Function(s) s.Contains("Enter an Action from"))
               End Sub)
    End Sub

    ' A task with code 3 sends the e-mail through the server the user typed, with STARTTLS
    ' and the user's login. The server is Debian's python3-aiosmtpd on this machine, started and
    ' stopped here, with a certificate made here and trusted by Mono for this test's user.
    <Fact>
    Public Sub EmailTaskSendsTheMessageThroughTheTypedServer()
        Dim dir = Path.Combine(Ui.Scratch, "smtp")
        Directory.CreateDirectory(dir)
        Assert.False(String.IsNullOrEmpty(Environment.GetEnvironmentVariable("XDG_CONFIG_HOME")))
        Dim cert = Path.Combine(dir, "cert.pem"), key = Path.Combine(dir, "key.pem")
        RunTool("openssl", "req -x509 -newkey rsa:2048 -nodes -days 1 -subj /CN=localhost -addext subjectAltName=DNS:localhost -keyout " & key & " -out " & cert)
        RunTool("cert-sync", "--user " & cert)
        Dim free As New TcpListener(Net.IPAddress.Loopback, 0)
        free.Start()
        Dim port = CType(free.LocalEndpoint, Net.IPEndPoint).Port
        free.Stop()
        Dim script = Path.GetFullPath(Path.Combine(Path.GetDirectoryName(GetType(AutomationTests).Assembly.Location), "..", "..", "..", "smtp_server.py"))
        Dim server = Process.Start(New ProcessStartInfo("/usr/bin/python3", String.Join(" ", script, cert, key, port, dir)) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Try
            Assert.Equal("ready", server.StandardOutput.ReadLine())
            Ui.Run(Sub()
                       Dim cp = CPlayerStart.Open()
                       cp.txtFrom.Text = "dj@pelnelia.test"
                       cp.txtUsername.Text = "friend@pelnelia.test"
                       cp.txtPassword.Text = "secret"
                       cp.txtServer.Text = "localhost"
                       cp.puerto.Text = CStr(port)
                       cp.txtSubject.Text = "Tonight"
                       cp.rtbMessage.Text = "The collage starts at nine."
                       cp.statistics.Checked = False
                       cp.emailOption.Checked = True
                       Ui.Shown.Clear()
                       SetTask1(cp, Now.AddMinutes(-1), "3")
                       Ui.Raise(cp.Timer98, "Tick")
                       Assert.Contains(Ui.Shown, Function(s) s.Contains("Message sent successfully!"))
                       Assert.False(cp.emailOption.Checked)
                   End Sub)
            Dim mail = File.ReadAllText(Path.Combine(dir, "1.eml"))
            Assert.StartsWith("login dj@pelnelia.test secret", mail)
            Assert.Contains("Subject: Tonight", mail)
            Assert.Contains("To: friend@pelnelia.test", mail)
            Assert.Contains("The collage starts at nine.", mail)
        Finally
            server.Kill()
            server.WaitForExit()
        End Try
    End Sub

    ' An address typed wrong sends nothing and says so.
    <Fact>
    Public Sub EmailTaskWithAWrongAddressSaysItWasNotSent()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   cp.txtFrom.Text = "dj at pelnelia.test"
                   cp.txtUsername.Text = "friend@pelnelia.test"
                   cp.txtServer.Text = "localhost"
                   cp.puerto.Text = "587"
                   cp.statistics.Checked = False
                   cp.emailOption.Checked = True
                   Ui.Shown.Clear()
                   SetTask1(cp, Now.AddMinutes(-1), "3")
                   Ui.Raise(cp.Timer98, "Tick")
                   Assert.Contains(Ui.Shown, Function(s) s.Contains("There was a problem sending your message."))
                   Assert.False(cp.emailOption.Checked)
               End Sub)
    End Sub

    ' The saved mail password is kept in the user settings file (Mono writes user.config under
    ' XDG_DATA_HOME) protected for this user, not as its text, and opening the mail panel again
    ' fills the password box with it; a password box saved empty comes back empty.
    <Fact>
    Public Sub SavedMailPasswordIsNotKeptAsTextAndComesBack()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   cp.txtPassword.Text = "Nine o'clock"
                   Ui.Shown.Clear()
                   Ui.Raise(cp.passwsaver, "Click")
                   Assert.Contains(Ui.Shown, Function(s) s.Contains("Saved."))
                   Dim saved = Directory.GetFiles(Environment.GetEnvironmentVariable("XDG_DATA_HOME"), "user.config", SearchOption.AllDirectories)
                   Assert.NotEmpty(saved)
                   Assert.DoesNotContain(saved, Function(f) File.ReadAllText(f).Contains("Nine o"))
                   cp.txtPassword.Text = ""
                   Ui.Raise(cp.SongFunctionAccessMnu, "Click")
                   Assert.Equal("Nine o'clock", cp.txtPassword.Text)
                   cp.txtPassword.Text = ""
                   Ui.Raise(cp.passwsaver, "Click")
                   cp.txtPassword.Text = "typed"
                   Ui.Raise(cp.SongFunctionAccessMnu, "Click")
                   Assert.Equal("", cp.txtPassword.Text)
                   Ui.Raise(cp.SongFPanelClosebtn, "Click")
               End Sub)
    End Sub

    Private Shared Sub RunTool(ByVal tool As String, ByVal args As String)
        Using p = Process.Start(New ProcessStartInfo(tool, args) With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
            p.StandardOutput.ReadToEnd()
            p.StandardError.ReadToEnd()
            p.WaitForExit()
            Assert.Equal(0, p.ExitCode)
        End Using
    End Sub

    ' The cancel button aborts a pending shutdown through `shutdown -a`.
    <Fact>
    Public Sub CancelShutdownRunsShutdownAbort()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   Ui.Raise(cp.PictureBox42, "Click")
                   Assert.True(ShutdownLogHas("shutdown -a"))
               End Sub)
    End Sub

    ' The typed reminder is shown on the message board.
    <Fact>
    Public Sub ReminderIsShownOnTheMessageBoard()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   Global.PELNELIA.My.MyProject.Forms.MessageBoard.Hide()
                   cp.RemindMeTBox.Text = "Call the DJ"
                   Ui.Raise(cp.showMessage, "Click")
                   Dim board = Global.PELNELIA.My.MyProject.Forms.MessageBoard
                   Assert.True(board.Visible)
                   Assert.Equal("Call the DJ", board.RemindMeTBox.Text)
               End Sub)
    End Sub

    ' The mouse is sent to X,Y (the click itself is a Windows call, absent here), and the
    ' live readout shows the pointer beside the buttons.
    <Fact>
    Public Sub MouseGoesToTheTypedPositionAndTheReadoutFollows()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   Ui.Raise(cp.FetchMousePos, "Click")
                   Assert.True(cp.LocationFuntionsPanel.Visible)
                   cp.mousePosX.Text = "120"
                   cp.mousePosY.Text = "140"
                   Ui.Raise(cp.mouseGo, "Click")
                   Assert.Equal(New System.Drawing.Point(120, 140), Cursor.Position)
                   Ui.Raise(cp.srtMfuncTimer, "Click")
                   Ui.Raise(cp.Timer142, "Tick")
                   Assert.Equal("120", cp.MfuncXLb.Text)
                   Assert.Equal("140", cp.MfuncYlb.Text)
                   Ui.Raise(cp.stopMfuctimer, "Click")
                   Assert.False(cp.Timer142.Enabled)
               End Sub)
    End Sub

    ' "Activate all" ticks the five steps of page II and "Execute" runs each once (code 1:
    ' move the mouse to the step's X,Y).
    <Fact>
    Public Sub MouseProgramStepsRunOnceWhenExecuted()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   For Each box In New TextBox() {cp.mouseActionOpt1, cp.mouseActionOpt2, cp.mouseActionOpt3, cp.mouseActionOpt4, cp.mousePosXMult1, cp.mousePosYMult1, cp.mousePosXMult2, cp.mousePosYMult2, cp.mousePosXMult3, cp.mousePosYMult3, cp.mousePosXMult4, cp.mousePosYMult4}
                       box.Text = "1"
                   Next
                   cp.mouseActionOpt5.Text = "1"
                   cp.mousePosXMult5.Text = "33"
                   cp.mousePosYMult5.Text = "44"
                   Ui.Raise(cp.mseSelectAllActive1, "Click")
                   Assert.True(cp.mseMultiProChk5.Checked)
                   Ui.Raise(cp.MsFmultiGoEjec1, "Click")
                   Assert.Equal(New System.Drawing.Point(33, 44), Cursor.Position)
                   Assert.False(cp.mseMultiProChk1.Checked)
                   Assert.False(cp.mseMultiProChk5.Checked)
               End Sub)
    End Sub

    ' Recording swaps the buttons (the Windows recorder is absent here) and playing back a
    ' missing recording tells where it is looked for.
    <Fact>
    Public Sub RecorderButtonsSwapAndPlaybackTellsTheFile()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   Ui.Raise(cp.RecordButton, "Click")
                   Assert.False(cp.RecordButton.Enabled)
                   Assert.True(cp.StopButton.Enabled)
                   Ui.Shown.Clear()
                   Ui.Raise(cp.PlayButton, "Click")
                   Assert.Contains(Ui.Shown, Function(s) s.Contains("c:\recsound.wav"))
               End Sub)
    End Sub

    ' A sound dropped on letter A becomes favourite 1, which a double-click adds to
    ' the chosen player; the assignment list is saved to a text file.
    <Fact>
    Public Sub SoundOnLetterABecomesAFavouriteAndTheListIsSaved()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   Dim song = Ui.MakeFile("letterdrop/a.mp3")
                   cp.SoundAssignListBox.Items.Clear()
                   Ui.Raise(cp.ListBoxA, "DragDrop", CPlayerStart.Drop(song))
                   Assert.Equal(song, Global.PELNELIA.My.MySettings.Default.soundsel1)
                   cp.SelectionsCollageChk.Checked = True
                   Assert.True(cp.favoriteS1.Visible)
                   Dim pc = Global.PELNELIA.My.MyProject.Forms.PlayerControl
                   pc.SelectPlayer2.Checked = True
                   cp.ChordsDJList2.Items.Clear()
                   Ui.Raise(cp.favoriteS1, "MouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
                   Assert.Equal(New Object() {song}, CPlayerStart.Items(cp.ChordsDJList2))
                   pc.SelectPlayer2.Checked = False
                   cp.SelectionsCollageChk.Checked = False
                   Dim list = Path.Combine(Ui.Scratch, "letterdrop", "sounds.txt")
                   cp.SaveFileDialog18.FileName = list
                   Ui.Raise(cp.SaveFileDialog18, "FileOk", New CancelEventArgs())
                   Assert.Equal(New String() {song}, File.ReadAllLines(list))
               End Sub)
    End Sub

    ' The first sound picked for a letter through its browse button reaches the
    ' assignment list and the saved list; on a later letters page (B3) it reaches the assignment
    ' list too.
    <Fact>
    Public Sub FirstSoundPickedForALetterIsAssignedAndSaved()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   Dim song = Ui.MakeFile("letterpick/a.mp3")
                   cp.ListBoxA.Items.Clear()
                   cp.SoundAssignListBox.Items.Clear()
                   Ui.Shown.Clear()
                   Ui.Files.Enqueue(song)
                   Ui.Raise(cp.listboxbtnA, "Click")
                   Assert.Equal(New Object() {song}, CPlayerStart.Items(cp.ListBoxA))
                   Assert.Equal(New Object() {song}, CPlayerStart.Items(cp.SoundAssignListBox))
                   Assert.Contains(Ui.Shown, Function(s) s.Contains("Saved."))
                   Dim list = Path.Combine(Ui.Scratch, "letterpick", "sounds.txt")
                   cp.SaveFileDialog18.FileName = list
                   Ui.Raise(cp.SaveFileDialog18, "FileOk", New CancelEventArgs())
                   Assert.Equal(New String() {song}, File.ReadAllLines(list))
                   Dim beta = Ui.MakeFile("letterpick/beta.wav")
                   cp.ListBoxB3.Items.Clear()
                   Ui.Shown.Clear()
                   Ui.Files.Enqueue(beta)
                   Ui.Raise(cp.listboxbtnB3, "Click")
                   Assert.Equal(New Object() {beta}, CPlayerStart.Items(cp.ListBoxB3))
                   Assert.Equal(New Object() {song, beta}, CPlayerStart.Items(cp.SoundAssignListBox))
                   Assert.Contains(Ui.Shown, Function(s) s.Contains("Saved."))
               End Sub)
    End Sub

    ' A programmed picture runs its text action on double-click (code 9: the running
    ' selection into caption 1).
    <Fact>
    Public Sub ProgrammedPictureRunsItsActionOnDoubleClick()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   cp.SelectionRunning.Text = "Now playing"
                   cp.mTextInput1.Text = ""
                   cp.TAPlayerOptInput1.Text = "1"
                   cp.TAtextOptInput1.Text = "9"
                   cp.Programming.Checked = True
                   cp.PictureProg1.Checked = True
                   Ui.Raise(cp.DjPicbox1, "MouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
                   Assert.Equal("Now playing", cp.mTextInput1.Text)
                   cp.Programming.Checked = False
               End Sub)
    End Sub

    ' Code 4 (step back) on the first track keeps that track and its selection.
    <Fact>
    Public Sub ProgrammedStepBackOnTheFirstTrackKeepsIt()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   Dim a = Ui.MakeFile("stepback/a.mp3"), b = Ui.MakeFile("stepback/b.mp3")
                   cp.ChordsDJList1.Items.Clear()
                   cp.ChordsDJList1.Items.AddRange(New Object() {a, b})
                   cp.ChordsDJList1.SelectedIndex = 0
                   cp.cmplayer1.URL = a
                   cp.TAPlayerOptInput1.Text = "1"
                   cp.TAtextOptInput1.Text = "4"
                   cp.Programming.Checked = True
                   cp.PictureProg1.Checked = True
                   Ui.Raise(cp.DjPicbox1, "MouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
                   cp.Programming.Checked = False
                   Assert.Equal(0, cp.ChordsDJList1.SelectedIndex)
                   Assert.Equal(a, cp.cmplayer1.URL)
               End Sub)
    End Sub

    ' An action code typed in picture 8's code box becomes its action, as for pictures 1-7.
    <Fact>
    Public Sub ActionCodeTypedForPicture8BecomesItsAction()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   cp.TAtextOptInput8.Text = ""
                   cp.ActionCode8.Text = "9"
                   Assert.Equal("9", cp.TAtextOptInput8.Text)
                   cp.ActionCode8.Text = ""
               End Sub)
    End Sub

    ' Transparency on and off, borders off and on.
    <Fact>
    Public Sub TransparencyAndBordersOfCPlayerToggle()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   Dim border = cp.FormBorderStyle
                   Ui.Raise(cp.TransOn, "Click")
                   Assert.True(cp.AllowTransparency)
                   Assert.Equal(FormBorderStyle.None, cp.FormBorderStyle)
                   Ui.Raise(cp.TransOff, "Click")
                   Assert.False(cp.AllowTransparency)
                   Ui.Raise(cp.VolumeAll, "Click")
                   Assert.Equal(FormBorderStyle.Sizable, cp.FormBorderStyle)
                   cp.FormBorderStyle = border
                   Ui.Raise(cp.ViewShadowOn, "Click")
                   Assert.True(Global.PELNELIA.My.MyProject.Forms.FormOpacity.Visible)
               End Sub)
    End Sub

    ' F1 writes the user guide to C:\CmFiles and tries to open it (no viewer here); a
    ' second F1 writes it over, so the file holds the guide once.
    <Fact>
    Public Sub F1WritesTheUserGuide()
        Ui.Run(Sub()
                   Dim cp = CPlayerStart.Open()
                   Dim guide = "C:\CmFiles\PelneliaUserGuide.pdf"
                   If File.Exists(guide) Then File.Delete(guide)
                   Ui.Raise(cp, "KeyDown", New KeyEventArgs(Keys.F1))
                   Ui.Raise(cp, "KeyDown", New KeyEventArgs(Keys.F1))
                   Assert.Equal(Global.PELNELIA.My.Resources.PelneliaUsersGuide, File.ReadAllBytes(guide))
               End Sub)
    End Sub
End Class
