' Manages four playlists of file paths. Files picked in a dialog fill one of four list boxes, and
' checking that list's PelneliaSelections control copies it into CPlayer.ChordsDJList1. Saving
' writes the list as a text file with one path per line, and the DefaultLoadList boxes store that
' file's path in user settings so the Load handler can read it back into the player list at
' startup. The KeyDown handler drives CPlayer directly with function keys for play, previous,
' next, stop, repeat and random play, plus a few Ctrl shortcuts. Option Compare Text makes the
' String comparisons in the class, such as TCount.Text > "0", case-insensitive text comparisons
' rather than numeric ones.
Option Compare Text
''' <summary>
''' This form keeps four lists side by side. List 1 uses SenderListBox, PelneliaSelections, SavedLinks,
''' DefaultLoadList, SaveFileDialog1 and the settings SelectionList1, SelectionTitle and
''' SelLoadStrt. Lists 2, 3 and 4 use SenderGroupBoxA, SenderGroupBoxb and SenderGroupBoxc, with the
''' matching controls and settings ending in 2, 3 and 4. Every handler drops its exceptions, so a
''' failed step ends the handler without any message.
''' </summary>
Public Class SelectionsLinks
    ''' <summary>
    ''' Casts file to a byte array and writes it to filepath, replacing any existing file because
    ''' append is False. A failed cast or write is dropped silently, so callers check for the file
    ''' afterward, as the F1 key does.
    ''' </summary>
    Sub SaveResources(filepath As String, file As Object)
        Try
            Dim b As Byte() = DirectCast(file, Byte())
            My.Computer.FileSystem.WriteAllBytes(filepath, b, False)
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Keeps the four DefaultLoadList boxes exclusive and the settings in step with them. Checking
    ''' this box stores SavedLinks as list 1's startup file and sets SelLoadStrt; unchecking clears
    ''' both. Unchecking another box raises that box's CheckedChanged only if it was checked, and
    ''' its Else branch then clears its own list setting and flag.
    ''' </summary>
    Private Sub DefaultLoadList_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DefaultLoadList.CheckedChanged
        Try
            If DefaultLoadList.CheckState = CheckState.Checked Then
                DefaultLoadList2.CheckState = CheckState.Unchecked
                DefaultLoadList3.CheckState = CheckState.Unchecked
                DefaultLoadList4.CheckState = CheckState.Unchecked
                ' These three settings are emptied even when the other boxes were already
                ' unchecked, so after this point only list 1 can keep a stored path.
                My.Settings.SelectionList2() = ""
                My.Settings.SelectionList3() = ""
                My.Settings.SelectionList4() = ""
                My.Settings.Save()

                If SavedLinks.Text = "" Then
                    MsgBox("Copy & Paste your saved file or Resave the file." + Chr(13) + "Copiar y Anejar el Archivo o Regrabar el Archivo.", MsgBoxStyle.Information, "Pelnelia")
                    ' Unchecking here re-enters this handler through CheckedChanged and takes the
                    ' Else branch, so SelectionList1 is emptied and SelLoadStrt set to False
                    ' before this Exit Sub runs.
                    DefaultLoadList.CheckState = CheckState.Unchecked
                    Exit Sub
                End If

                ' Example: after a save, SavedLinks holds the file's full path, which becomes
                ' SelectionList1 and is opened by SelectionsLinks_Load at the next start while
                ' SelLoadStrt is True.
                My.Settings.SelectionList1() = SavedLinks.Text.ToString
                My.Settings.SelectionTitle = PelneliaSelections.Text
                ' Load tests this flag. SelectionList1 is not read at startup unless the flag is
                ' True.
                My.Settings.SelLoadStrt() = True
                My.Settings.Save()


            Else
                My.Settings.SelectionList1() = ""
                My.Settings.SelLoadStrt() = False
                ' The default title is shown here, but SelectionTitle keeps its saved value, so
                ' the next Load shows that saved title again if it is not empty.
                PelneliaSelections.Text = "PELNELIA SELECTIONS 1"
                My.Settings.Save()
                ' The box is already Unchecked here, so this assignment raises no further
                ' CheckedChanged.
                DefaultLoadList.CheckState = CheckState.Unchecked
                Exit Sub
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Adds files to list 1 and pushes the list to the player. Multiselect is set on every click
    ''' because Reset, which runs on cancel, returns the dialog's properties to their defaults.
    ''' </summary>
    Private Sub LoadSelecFiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadSelecFiles.Click
        Try
            OpenFileDialog1.Multiselect = True
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            For Each sFile In OpenFileDialog1.FileNames
                SenderListBox.Items.Add(sFile)
            Next
            ' SelectedIndex is an Integer, so "-1" is converted to a number for the comparison.
            ' With at least one file just added, index 0 exists, and the first entry is selected
            ' when nothing was selected before.
            If SenderListBox.SelectedIndex = "-1" Then SenderListBox.SelectedIndex = "0"
            ' If PelneliaSelections is already checked, setting it raises no CheckedChanged, so its
            ' handler is called here to copy the added files to the player list.
            If PelneliaSelections.Checked Then PelneliaSelections_CheckedChanged(sender, e)
            PelneliaSelections.Checked = True
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Empties list 1 and resets its saved title. Unchecking the four PelneliaSelections controls
    ''' runs the CheckedChanged handler of each one that was checked, and each replaces the player
    ''' list with its own list. For example, if only list 1 was checked, the player list ends up
    ''' empty.
    ''' </summary>
    Private Sub addtoSenderList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addtoSenderList.Click
        Try
            SenderListBox.Items.Clear()
            PelneliaSelections.Text = "PELNELIA SELECTIONS 1"
            My.Settings.SelectionTitle = PelneliaSelections.Text
            My.Settings.Save()
            PelneliaSelections.Checked = False
            PelneliaSelections2.Checked = False
            PelneliaSelections3.Checked = False
            PelneliaSelections4.Checked = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Only opens the dialog. The file is written in SaveFileDialog1_FileOk, which runs when the
    ''' user confirms a name, before ShowDialog returns. Cancel resets the dialog to its defaults.
    ''' </summary>
    Private Sub SavePelneliaSel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SavePelneliaSel.Click
        Try
            ' An empty list shows a message and opens no dialog, so no empty file is written from
            ' here.
            If SenderListBox.Items.Count = 0 Then
                MsgBox("There is Nothing to Save!" + Chr(13) + Chr(13) + "No hay nada para Guardar!")
                Exit Sub
            End If
            If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                SaveFileDialog1.Reset()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Writes each entry of list 1 on its own line, the format SelectionsLinks_Load reads back,
    ''' then records the path and marks it as the startup list. Unlike most handlers in this class,
    ''' it shows the exception message when the write fails.
    ''' </summary>
    Private Sub SaveFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        Try
            ' A StreamWriter opened with only a path overwrites an existing file. Using closes it
            ' before SavedLinks changes, so a failed write leaves SavedLinks and the settings as
            ' they were.
            Using z As New System.IO.StreamWriter(SaveFileDialog1.FileName)
                For i As Integer = 0 To SenderListBox.Items.Count - 1
                    z.WriteLine(SenderListBox.Items.Item(i))
                Next
            End Using
            SavedLinks.Text = SaveFileDialog1.FileName
            ' Checking raises DefaultLoadList_CheckedChanged, which copies SavedLinks into
            ' SelectionList1. If the box was already checked, no event is raised and
            ' SelectionList1 keeps the path stored earlier.
            DefaultLoadList.CheckState = CheckState.Checked
            MsgBox("Saved." + Chr(13) + Chr(13) + "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." & Chr(13) & Chr(13) & "No guardado." & Chr(13) & Chr(13) & ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try
    End Sub

    Private Sub MinimizePC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinimizePC.Click
        Try
            Me.WindowState = FormWindowState.Minimized

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Runs on both check and uncheck and replaces CPlayer.ChordsDJList1 with a copy of list 1's
    ''' current entries. Later additions to SenderListBox reach the player only when this handler
    ''' runs again.
    ''' </summary>
    Private Sub PelneliaSelections_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PelneliaSelections.CheckedChanged
        Try
            CPlayer.ChordsDJList1.Items.Clear()
            CPlayer.ChordsDJList1.Items.AddRange(SenderListBox.Items)
            ' FormatNumber with 0 decimals shows the count with no fraction and with regional
            ' digit grouping, so 1234 items may read "1,234". The > "0" text checks in KeyDown
            ' compare this string.
            CPlayer.TCount.Text = FormatNumber(CStr(CPlayer.ChordsDJList1.Items.Count), 0)
            ' On an empty list, setting index 0 throws and the Catch drops it, leaving no
            ' selection.
            If CPlayer.ChordsDJList1.SelectedIndex = "-1" Then CPlayer.ChordsDJList1.SelectedIndex = "0"
        Catch
        End Try
    End Sub


    ''' <summary>
    ''' Fades the form out in nine steps from 0.9 to 0.1 opacity, 50 ms apart, about 450 ms in all.
    ''' The loop blocks the UI thread and does not cancel the close.
    ''' </summary>
    Private Sub SelectionsLinks_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            For op = 90 To 10 Step -10
                Me.Opacity = op / 100
                Me.Refresh()
                Threading.Thread.Sleep(50)
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Handles shortcuts for the whole player: Ctrl+T, Ctrl+Q and Ctrl+C, then F1 and F5 to F10.
    ''' Each If is tested in turn against the same key. The outer Catch ends the handler on any
    ''' exception that no inner Try catches, as in the F7 block, which has none.
    ''' </summary>
    Private Sub SelectionsLinks_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try

            If My.Computer.Keyboard.CtrlKeyDown Then
                If e.KeyCode = Keys.T Then
                    Try
                        ' Shows the PelneliaSelect form and returns it to normal size if it was
                        ' minimized.
                        PelneliaSelect.Show()
                        PelneliaSelect.WindowState = FormWindowState.Normal
                    Catch
                    End Try
                End If

                If e.KeyCode = Keys.Q Then
                    Try
                        ' LoadScreen is cleared in memory only; no Save follows here.
                        My.Settings.LoadScreen = Nothing
                        CPlayer.Close()
                        My.Forms.Menu.Close()
                    Catch
                    End Try
                End If

                If e.KeyCode = Keys.C Then
                    Try
                        ' Sends the Print Screen key through SendKeys while Ctrl is still held.
                        SendKeys.Send("{PRTSC}")
                    Catch
                    End Try
                End If

            End If

            If e.KeyCode = Keys.F1 Then
                Try
                    ' Writes the embedded guide to a fixed path, opens it only if the file now
                    ' exists, then opens the web address. An exception from opening the guide
                    ' skips the web address, since both share this Try.
                    SaveResources("C:\CmFiles\PelneliaUserGuide.pdf", My.Resources.PelneliaUsersGuide)
                    If My.Computer.FileSystem.FileExists("C:\CmFiles\PelneliaUserGuide.pdf") Then Process.Start("C:\CmFiles\PelneliaUserGuide.pdf")
                    Process.Start("www.mediaselector.example")
                Catch
                End Try
            End If

            ' F7 is handled only here, and only while ViewReprod1 is checked.
            If e.KeyCode = Keys.F7 Then
                ' F7 plays in one of three modes, tested in this order: repeat (RepeatCB1), random
                ' (randomItems), or the current selection.
                If CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                    If CPlayer.RepeatCB1.Checked = True Then


                        ' The count is refreshed before the check so that the comparison reflects
                        ' the current player list.
                        CPlayer.TCount.Text = FormatNumber(CStr(CPlayer.ChordsDJList1.Items.Count), 0)

                        ' This is a text comparison. With 0 items, "0" > "0" is False and nothing
                        ' plays; with 12 items, "12" > "0" is True.
                        If CPlayer.TCount.Text > "0" Then


                            REVERSEPLAYER.CreatePictureBox1.Enabled = True
                            FOWARDPLAYER.CreatePictureBox1.Enabled = True
                            CPlayer.Unpause1.Enabled = True
                            ' player1 is called with the selection unchanged. The lines after it
                            ' set the play and pause controls and start Timer1 and Timer7.
                            CPlayer.player1()

                            CPlayer.cmplayer1.Visible = True
                            CPlayer.Unpause1.Enabled = True
                            CPlayer.Unpause1.Visible = False
                            CPlayer.backselec1.Enabled = True
                            CPlayer.fowardselec1.Enabled = True
                            My.Forms.Menu.Unpause.Enabled = True
                            CPlayer.Timer1.Start()
                            CPlayer.Timer7.Start()

                        End If
                    ElseIf CPlayer.randomItems.CheckState = CheckState.Checked Then
                        Dim lValue As Integer = CPlayer.ChordsDJList1.SelectedIndex
                        lValue = CPlayer.ChordsDJList1.SelectedIndex
                        ' A new Random is made on each key press, seeded from a Guid.
                        Dim rndnum As New Random(Guid.NewGuid().GetHashCode())
                        Dim count As Integer = CStr(CPlayer.ChordsDJList1.Items.Count)
                        ' randomnum keeps a 1-based position, 1 to count; the selected index is
                        ' that value minus one.
                        CPlayer.randomnum.Text = rndnum.Next(1, count + 1)
                        ' Example: for 5 items, Next(1, 6) returns 1 to 5 because its upper bound
                        ' is exclusive, and a result of 3 selects index 2. On an empty list,
                        ' Next(1, 1) returns 1, and setting index 0 throws into the outer Catch,
                        ' ending the handler.
                        CPlayer.ChordsDJList1.SelectedIndex = CInt((CInt(CPlayer.randomnum.Text) - 1))

                        REVERSEPLAYER.CreatePictureBox1.Enabled = True
                        FOWARDPLAYER.CreatePictureBox1.Enabled = True
                        CPlayer.Unpause1.Enabled = True
                        CPlayer.player1()

                        CPlayer.cmplayer1.Visible = True
                        CPlayer.Unpause1.Enabled = True
                        CPlayer.Unpause1.Visible = False
                        CPlayer.backselec1.Enabled = True
                        CPlayer.fowardselec1.Enabled = True
                        My.Forms.Menu.Unpause.Enabled = True
                        CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList1.SelectedItem
                        ' Shown 1-based, so index 0 displays as 1.
                        CPlayer.indexingNum1.Text = CPlayer.ChordsDJList1.SelectedIndex + 1
                        ' The count is written here without FormatNumber, unlike the other places
                        ' that set TCount.
                        CPlayer.TCount.Text = CPlayer.ChordsDJList1.Items.Count

                        If CPlayer.PlayerGroup1.Height <> 195 Then
                            If CPlayer.AutoOpenPlayers.Checked = True Then
                                CPlayer.Groupdown.Visible = False
                                CPlayer.Timer50.Enabled = True
                                CPlayer.GroupUp.Visible = True
                            End If
                        End If
                        CPlayer.Timer1.Start()
                        CPlayer.Timer7.Start()


                    Else

                        ' Plays the current selection without moving it, and also copies the item
                        ' count into trackPlayer1Notplay.
                        REVERSEPLAYER.CreatePictureBox1.Enabled = True
                        FOWARDPLAYER.CreatePictureBox1.Enabled = True
                        CPlayer.Unpause1.Enabled = True
                        CPlayer.player1()

                        CPlayer.cmplayer1.Visible = True
                        CPlayer.Unpause1.Enabled = True
                        CPlayer.Unpause1.Visible = False
                        CPlayer.backselec1.Enabled = True
                        CPlayer.fowardselec1.Enabled = True
                        My.Forms.Menu.Unpause.Enabled = True
                        CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList1.SelectedItem
                        CPlayer.indexingNum1.Text = CPlayer.ChordsDJList1.SelectedIndex + 1
                        ' Same formatted count as in the handlers that fill the player list.
                        CPlayer.TCount.Text = FormatNumber(CStr(CPlayer.ChordsDJList1.Items.Count), 0)
                        CPlayer.trackPlayer1Notplay.Text = CPlayer.ChordsDJList1.Items.Count
                        If CPlayer.PlayerGroup1.Height <> 195 Then
                            If CPlayer.AutoOpenPlayers.Checked = True Then
                                CPlayer.Groupdown.Visible = False
                                CPlayer.Timer50.Enabled = True
                                CPlayer.GroupUp.Visible = True
                            End If
                        End If

                        CPlayer.Timer1.Start()
                        CPlayer.Timer7.Start()

                    End If

                End If

            End If

            ' F6 is handled twice. This block plays while ViewReprod1 is unchecked. While it is
            ' checked only the later block runs, stopping the timers and clearing both players' URL.
            If e.KeyCode = Keys.F6 Then
                Try
                    ' Unlike F5, F7 and F8, this block needs ViewReprod1 unchecked and a count
                    ' text above "0". It updates no labels and starts no timers.
                    If CPlayer.TCount.Text > "0" AndAlso CPlayer.ViewReprod1.CheckState <> CheckState.Checked Then
                        REVERSEPLAYER.CreatePictureBox1.Enabled = True
                        FOWARDPLAYER.CreatePictureBox1.Enabled = True
                        CPlayer.Unpause1.Enabled = True
                        CPlayer.player1()

                        CPlayer.cmplayer1.Visible = True
                        CPlayer.Unpause1.Enabled = True
                        CPlayer.Unpause1.Visible = False
                        CPlayer.backselec1.Enabled = True
                        CPlayer.fowardselec1.Enabled = True
                        My.Forms.Menu.Unpause.Enabled = True
                    End If
                Catch
                End Try
            End If

            If e.KeyCode = Keys.F9 Then
                ' F9 hides the player, its list and PlayerGroup1; F10 shows them again.
                CPlayer.cmplayer1.Visible = False
                CPlayer.ChordsDJList1.Visible = False
                CPlayer.PlayerGroup1.Visible = False
            End If

            If e.KeyCode = Keys.F10 Then
                CPlayer.cmplayer1.Visible = True
                CPlayer.ChordsDJList1.Visible = True
                CPlayer.PlayerGroup1.Visible = True
            End If

            If e.KeyCode = Keys.F5 Then
                If CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                    Try
                        ' At the first item the index stays, and player1 plays that item again.
                        If CPlayer.ChordsDJList1.SelectedIndex > 0 Then CPlayer.ChordsDJList1.SelectedIndex = CPlayer.ChordsDJList1.SelectedIndex - 1
                        REVERSEPLAYER.CreatePictureBox1.Enabled = True
                        FOWARDPLAYER.CreatePictureBox1.Enabled = True
                        CPlayer.Unpause1.Enabled = True
                        CPlayer.player1()

                        CPlayer.cmplayer1.Visible = True
                        CPlayer.Unpause1.Enabled = True
                        CPlayer.Unpause1.Visible = False
                        CPlayer.backselec1.Enabled = True
                        CPlayer.fowardselec1.Enabled = True
                        My.Forms.Menu.Unpause.Enabled = True
                        CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList1.SelectedItem
                        CPlayer.indexingNum1.Text = CPlayer.ChordsDJList1.SelectedIndex + 1
                    Catch
                    End Try
                End If
            End If

            If e.KeyCode = Keys.F6 Then
                If CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                    Try
                        ' Stops playback: both timers halt, the progress bar returns to 0, and the
                        ' URLs of both cmplayer1 controls, on CPlayer and CreatePic5, are emptied.
                        ' Unpause1 is left visible but disabled.
                        CPlayer.playselec1.Visible = True
                        CPlayer.Pause1.Visible = True
                        CPlayer.Unpause1.Visible = True
                        CPlayer.Unpause1.Enabled = False

                        CPlayer.Timer1.Stop()
                        CPlayer.Timer7.Stop()
                        ' Value 0 is the reset point of the progress display once the timers that
                        ' advance it are stopped.
                        CPlayer.ProgressBar1.Value = 0
                        CPlayer.cmplayer1.URL = ""
                        CreatePic5.cmplayer1.URL = ""
                        My.Forms.Menu.Unpause.Enabled = True
                    Catch
                    End Try
                End If
            End If

            If e.KeyCode = Keys.F8 Then
                If CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                    Try
                        ' With a single item there is no next entry, so F8 does nothing.
                        If CPlayer.ChordsDJList1.Items.Count > 1 Then
                            Try
                                ' At the last entry this index equals Items.Count and the setter
                                ' throws; the inner Catch drops it and nothing plays. Example: 3
                                ' items at index 2 gives 3, which is out of range.
                                CPlayer.ChordsDJList1.SelectedIndex = CPlayer.ChordsDJList1.SelectedIndex + 1
                                REVERSEPLAYER.CreatePictureBox1.Enabled = True
                                FOWARDPLAYER.CreatePictureBox1.Enabled = True
                                CPlayer.Unpause1.Enabled = True
                                CPlayer.player1()


                                CPlayer.cmplayer1.Visible = True
                                CPlayer.Unpause1.Enabled = True
                                CPlayer.Unpause1.Visible = False
                                CPlayer.backselec1.Enabled = True
                                CPlayer.fowardselec1.Enabled = True
                                My.Forms.Menu.Unpause.Enabled = True
                                CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList1.SelectedItem
                                CPlayer.indexingNum1.Text = CPlayer.ChordsDJList1.SelectedIndex + 1
                            Catch
                            End Try
                        End If
                    Catch ex As Exception
                    End Try
                End If
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Fades the form in, sets the four titles from settings, then, for each list whose SelLoadStrt
    ''' flag is True, fills its SavedLinks box and loads that file's lines into the player list.
    ''' Every block clears ChordsDJList1 first, so the last enabled list is the one that stays.
    ''' </summary>
    Private Sub SelectionsLinks_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' With AllowTransparency on, areas painted in the TransparencyKey colour, black here,
            ' are drawn transparent.
            Me.AllowTransparency = True
            Me.TransparencyKey = Color.Black

            Dim opacityValue As Double = 0
            ' Opacity rises by 0.1 every 100 ms from 0, so the fade-in takes over a second before
            ' any title or list is set. Form.Opacity holds values above 1 at 1.
            While opacityValue <= 1.1
                Me.Opacity = opacityValue
                Me.Refresh()
                Threading.Thread.Sleep(100)
                opacityValue += 0.1
            End While

            ' An empty saved title, such as one left by a cancelled title prompt, falls back to
            ' the default title.
            If My.Settings.SelectionTitle.ToString <> "" Then
                PelneliaSelections.Text = My.Settings.SelectionTitle.ToString
            Else

                PelneliaSelections.Text = "PELNELIA SELECTIONS 1"

            End If

            If My.Settings.SelectionTitle2.ToString <> "" Then
                PelneliaSelections2.Text = My.Settings.SelectionTitle2.ToString
            Else

                PelneliaSelections2.Text = "PELNELIA SELECTIONS 2"

            End If

            If My.Settings.SelectionTitle3.ToString <> "" Then
                PelneliaSelections3.Text = My.Settings.SelectionTitle3.ToString
            Else

                PelneliaSelections3.Text = "PELNELIA SELECTIONS 3"

            End If

            If My.Settings.SelectionTitle4.ToString <> "" Then
                PelneliaSelections4.Text = My.Settings.SelectionTitle4.ToString
            Else

                PelneliaSelections4.Text = "PELNELIA SELECTIONS 4"

            End If

            If My.Settings.SelLoadStrt = True Then

                ' SavedLinks is filled before the box is checked, because checking runs
                ' DefaultLoadList_CheckedChanged, which would uncheck the box again if SavedLinks
                ' were empty. With the path in place, that handler rewrites SelectionList1 and
                ' SelectionTitle and empties SelectionList2 to SelectionList4 before the later
                ' blocks read them.
                SavedLinks.Text = My.Settings.SelectionList1()
                DefaultLoadList.CheckState = CheckState.Checked
                PelneliaSelections.Text = My.Settings.SelectionTitle.ToString
                Me.Refresh()
                CPlayer.ChordsDJList1.Items.Clear()
                Dim items As String = My.Settings.SelectionList1.ToString
                Dim str As String
                ' Each line is trimmed and blank lines are skipped. For example, the lines
                ' "a.mp3", "" and "  b.mp3 " give two entries, "a.mp3" and "b.mp3". A missing file
                ' or an empty path makes the StreamReader throw, and the Catch ends Load with the
                ' remaining lists unread.
                Dim sr As New System.IO.StreamReader(items)
                str = sr.ReadLine
                While (Not str Is Nothing)
                    str = str.Trim
                    If str.Length > 0 Then
                        CPlayer.ChordsDJList1.Items.Add(str)
                    End If
                    str = sr.ReadLine
                End While
                sr.Close()
                ' The count is set after the loop so it covers only the non-blank lines that were
                ' added.
                CPlayer.TCount.Text = FormatNumber(CStr(CPlayer.ChordsDJList1.Items.Count), 0)
                ' A file with no non-blank lines leaves the list empty, and setting index 0 then
                ' throws into the same Catch.
                If CPlayer.ChordsDJList1.SelectedIndex = "-1" Then CPlayer.ChordsDJList1.SelectedIndex = "0"
            End If

            If My.Settings.SelLoadStrt2 = True Then

                ' Same steps as list 1, for list 2. Checking DefaultLoadList2 here runs its
                ' handler, which clears the other lists' stored paths in the same way.
                SavedLinks2.Text = My.Settings.SelectionList2()
                DefaultLoadList2.CheckState = CheckState.Checked
                PelneliaSelections2.Text = My.Settings.SelectionTitle2.ToString
                Me.Refresh()
                ' Clearing again means list 2 replaces whatever list 1 loaded above.
                CPlayer.ChordsDJList1.Items.Clear()
                Dim items As String = My.Settings.SelectionList2.ToString
                Dim str As String
                Dim sr As New System.IO.StreamReader(items)
                str = sr.ReadLine
                While (Not str Is Nothing)
                    str = str.Trim
                    If str.Length > 0 Then
                        CPlayer.ChordsDJList1.Items.Add(str)
                    End If
                    str = sr.ReadLine
                End While
                sr.Close()
                CPlayer.TCount.Text = FormatNumber(CStr(CPlayer.ChordsDJList1.Items.Count), 0)
                If CPlayer.ChordsDJList1.SelectedIndex = "-1" Then CPlayer.ChordsDJList1.SelectedIndex = "0"

            End If

            If My.Settings.SelLoadStrt3 = True Then

                SavedLinks3.Text = My.Settings.SelectionList3()
                DefaultLoadList3.CheckState = CheckState.Checked
                PelneliaSelections3.Text = My.Settings.SelectionTitle3.ToString
                Me.Refresh()
                ' List 3 replaces whatever lists 1 and 2 loaded.
                CPlayer.ChordsDJList1.Items.Clear()
                Dim items As String = My.Settings.SelectionList3.ToString
                Dim str As String
                Dim sr As New System.IO.StreamReader(items)
                str = sr.ReadLine
                While (Not str Is Nothing)
                    str = str.Trim
                    If str.Length > 0 Then
                        CPlayer.ChordsDJList1.Items.Add(str)
                    End If
                    str = sr.ReadLine
                End While
                sr.Close()
                CPlayer.TCount.Text = FormatNumber(CStr(CPlayer.ChordsDJList1.Items.Count), 0)
                If CPlayer.ChordsDJList1.SelectedIndex = "-1" Then CPlayer.ChordsDJList1.SelectedIndex = "0"

            End If

            If My.Settings.SelLoadStrt4 = True Then

                SavedLinks4.Text = My.Settings.SelectionList4()
                DefaultLoadList4.CheckState = CheckState.Checked
                PelneliaSelections4.Text = My.Settings.SelectionTitle4.ToString
                Me.Refresh()
                ' List 4 replaces all earlier lists, so its entries stay when its flag is set.
                CPlayer.ChordsDJList1.Items.Clear()
                Dim items As String = My.Settings.SelectionList4
                Dim str As String
                Dim sr As New System.IO.StreamReader(items)
                str = sr.ReadLine
                While (Not str Is Nothing)
                    str = str.Trim
                    If str.Length > 0 Then
                        CPlayer.ChordsDJList1.Items.Add(str)
                    End If
                    str = sr.ReadLine
                End While
                sr.Close()
                CPlayer.TCount.Text = FormatNumber(CStr(CPlayer.ChordsDJList1.Items.Count), 0)
                If CPlayer.ChordsDJList1.SelectedIndex = "-1" Then CPlayer.ChordsDJList1.SelectedIndex = "0"

            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Last mouse position over Panel1 or GroupBox1, in that control's own coordinates, shared by
    ''' both drag handlers.
    ''' </summary>
    Dim mPrevPos As New Point
    ''' <summary>
    ''' Drags the form while the left button is down. Example: with mPrevPos at (10, 10) and the
    ''' mouse at (15, 12), the form moves by (5, 2), and mPrevPos becomes (15, 12) minus (5, 2),
    ''' which is (10, 10) again, so the grab point stays fixed while the form follows the cursor.
    ''' </summary>
    Private Sub Panel1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseMove
        Try
            Dim diffPos = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                Me.Cursor = Cursors.Cross
                Me.Location += diffPos
                mPrevPos = e.Location - diffPos
            Else
                ' With no button down the position is only tracked, so the first drag step is
                ' measured from the last position seen before the press.
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Asks for a new title for list 1 and saves it. A cancelled InputBox returns "", which is
    ''' saved as the title and replaced by the default at the next Load.
    ''' </summary>
    Private Sub ClearSelecFiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearSelecFiles.Click
        Try
            Dim textToWrite As String
            textToWrite = InputBox("Enter Title" + Chr(13) + Chr(13) + "Entrar el Título.", "Pelnelia")
            PelneliaSelections.Text = textToWrite.ToString
            My.Settings.SelectionTitle = PelneliaSelections.Text
            My.Settings.Save()


        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Same drag logic as Panel1_MouseMove, for GroupBox1, sharing mPrevPos.
    ''' </summary>
    Private Sub GroupBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles GroupBox1.MouseMove
        Try
            Dim diffPos = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                Me.Cursor = Cursors.Cross
                Me.Location += diffPos
                mPrevPos = e.Location - diffPos
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Title prompt for list 2, stored in SelectionTitle2; the same empty-string fallback applies
    ''' at Load.
    ''' </summary>
    Private Sub ClearSelecFiles2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearSelecFiles2.Click
        Try
            Dim textToWrite As String
            textToWrite = InputBox("Enter Title" + Chr(13) + Chr(13) + "Entrar el Título.", "Pelnelia")
            PelneliaSelections2.Text = textToWrite.ToString
            My.Settings.SelectionTitle2 = PelneliaSelections2.Text
            My.Settings.Save()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Title prompt for list 3, stored in SelectionTitle3.
    ''' </summary>
    Private Sub ClearSelecFiles3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearSelecFiles3.Click
        Try
            Dim textToWrite As String
            textToWrite = InputBox("Enter Title" + Chr(13) + Chr(13) + "Entrar el Título.", "Pelnelia")
            PelneliaSelections3.Text = textToWrite.ToString
            My.Settings.SelectionTitle3 = PelneliaSelections3.Text
            My.Settings.Save()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Title prompt for list 4, stored in SelectionTitle4.
    ''' </summary>
    Private Sub ClearSelecFiles4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearSelecFiles4.Click
        Try
            Dim textToWrite As String
            textToWrite = InputBox("Enter Title" + Chr(13) + Chr(13) + "Entrar el Título.", "Pelnelia")
            PelneliaSelections4.Text = textToWrite.ToString
            My.Settings.SelectionTitle4 = PelneliaSelections4.Text
            My.Settings.Save()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same as PelneliaSelections_CheckedChanged for list 2, whose items live in SenderGroupBoxA.
    ''' </summary>
    Private Sub PelneliaSelections2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PelneliaSelections2.CheckedChanged
        Try
            CPlayer.ChordsDJList1.Items.Clear()
            CPlayer.ChordsDJList1.Items.AddRange(SenderGroupBoxA.Items)
            CPlayer.TCount.Text = FormatNumber(CStr(CPlayer.ChordsDJList1.Items.Count), 0)
            If CPlayer.ChordsDJList1.SelectedIndex = "-1" Then CPlayer.ChordsDJList1.SelectedIndex = "0"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' For list 3 (SenderGroupBoxb): replaces the player list on both check and uncheck.
    ''' LoadSelecFiles3_Click calls it directly when the box is already checked.
    ''' </summary>
    Private Sub PelneliaSelections3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PelneliaSelections3.CheckedChanged
        Try
            CPlayer.ChordsDJList1.Items.Clear()
            CPlayer.ChordsDJList1.Items.AddRange(SenderGroupBoxb.Items)
            CPlayer.TCount.Text = FormatNumber(CStr(CPlayer.ChordsDJList1.Items.Count), 0)
            If CPlayer.ChordsDJList1.SelectedIndex = "-1" Then CPlayer.ChordsDJList1.SelectedIndex = "0"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' For list 4 (SenderGroupBoxc), with the same replace-on-any-change behaviour as the other
    ''' three handlers.
    ''' </summary>
    Private Sub PelneliaSelections4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PelneliaSelections4.CheckedChanged
        Try
            CPlayer.ChordsDJList1.Items.Clear()
            CPlayer.ChordsDJList1.Items.AddRange(SenderGroupBoxc.Items)
            CPlayer.TCount.Text = FormatNumber(CStr(CPlayer.ChordsDJList1.Items.Count), 0)
            If CPlayer.ChordsDJList1.SelectedIndex = "-1" Then CPlayer.ChordsDJList1.SelectedIndex = "0"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same exclusive-box logic as DefaultLoadList_CheckedChanged, for list 2: stores SavedLinks2
    ''' in SelectionList2 and sets SelLoadStrt2, or clears both on uncheck.
    ''' </summary>
    Private Sub DefaultLoadList2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DefaultLoadList2.CheckedChanged
        Try
            If DefaultLoadList2.CheckState = CheckState.Checked Then
                DefaultLoadList.CheckState = CheckState.Unchecked
                DefaultLoadList3.CheckState = CheckState.Unchecked
                DefaultLoadList4.CheckState = CheckState.Unchecked
                My.Settings.SelectionList1() = ""
                My.Settings.SelectionList3() = ""
                My.Settings.SelectionList4() = ""
                My.Settings.Save()

                If SavedLinks2.Text = "" Then
                    MsgBox("Copy & Paste your saved file or Resave the file." + Chr(13) + "Copiar y Anejar el Archivo o Regrabar el Archivo.", MsgBoxStyle.Information, "Pelnelia")
                    ' As for list 1, this uncheck re-enters the handler, and its Else branch
                    ' clears SelectionList2 and SelLoadStrt2.
                    DefaultLoadList2.CheckState = CheckState.Unchecked
                    Exit Sub
                End If

                My.Settings.SelectionList2() = SavedLinks2.Text.ToString
                My.Settings.SelectionTitle2 = PelneliaSelections2.Text
                My.Settings.SelLoadStrt2() = True
                My.Settings.Save()


            Else
                My.Settings.SelectionList2() = ""
                My.Settings.SelLoadStrt2() = False
                PelneliaSelections2.Text = "PELNELIA SELECTIONS 2"
                My.Settings.Save()
                DefaultLoadList2.CheckState = CheckState.Unchecked
                Exit Sub
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same exclusive-box logic for list 4, using SavedLinks4, SelectionList4 and SelLoadStrt4.
    ''' </summary>
    Private Sub DefaultLoadList4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DefaultLoadList4.CheckedChanged
        Try
            If DefaultLoadList4.CheckState = CheckState.Checked Then
                DefaultLoadList2.CheckState = CheckState.Unchecked
                DefaultLoadList3.CheckState = CheckState.Unchecked
                DefaultLoadList.CheckState = CheckState.Unchecked
                My.Settings.SelectionList2() = ""
                My.Settings.SelectionList3() = ""
                My.Settings.SelectionList1() = ""
                My.Settings.Save()

                If SavedLinks4.Text = "" Then
                    MsgBox("Copy & Paste your saved file or Resave the file." + Chr(13) + "Copiar y Anejar el Archivo o Regrabar el Archivo.", MsgBoxStyle.Information, "Pelnelia")
                    DefaultLoadList4.CheckState = CheckState.Unchecked
                    Exit Sub
                End If

                My.Settings.SelectionList4() = SavedLinks4.Text.ToString
                My.Settings.SelectionTitle4 = PelneliaSelections4.Text
                My.Settings.SelLoadStrt4() = True
                My.Settings.Save()


            Else
                My.Settings.SelectionList4() = ""
                My.Settings.SelLoadStrt4() = False
                PelneliaSelections4.Text = "PELNELIA SELECTIONS 4"
                My.Settings.Save()
                DefaultLoadList4.CheckState = CheckState.Unchecked
                Exit Sub
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Adds files to list 2 (SenderGroupBoxA). OpenFileDialog1 is shared by all four lists, so
    ''' Multiselect is set again on each click.
    ''' </summary>
    Private Sub LoadSelecFiles2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadSelecFiles2.Click
        Try
            OpenFileDialog1.Multiselect = True
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            For Each sFile In OpenFileDialog1.FileNames
                SenderGroupBoxA.Items.Add(sFile)
            Next
            If SenderGroupBoxA.SelectedIndex = "-1" Then SenderGroupBoxA.SelectedIndex = "0"
            ' As for list 1, the handler is called directly when the box is already checked, since
            ' setting Checked to True again raises no event.
            If PelneliaSelections2.Checked Then PelneliaSelections2_CheckedChanged(sender, e)
            PelneliaSelections2.Checked = True
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Adds files to list 3 (SenderGroupBoxb) with the same steps.
    ''' </summary>
    Private Sub LoadSelecFiles3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadSelecFiles3.Click
        Try
            OpenFileDialog1.Multiselect = True
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            For Each sFile In OpenFileDialog1.FileNames
                SenderGroupBoxb.Items.Add(sFile)
            Next
            If SenderGroupBoxb.SelectedIndex = "-1" Then SenderGroupBoxb.SelectedIndex = "0"
            If PelneliaSelections3.Checked Then PelneliaSelections3_CheckedChanged(sender, e)
            PelneliaSelections3.Checked = True
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Adds files to list 4 (SenderGroupBoxc) with the same steps.
    ''' </summary>
    Private Sub LoadSelecFiles4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadSelecFiles4.Click
        Try
            OpenFileDialog1.Multiselect = True
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
                Exit Sub
            End If
            For Each sFile In OpenFileDialog1.FileNames
                SenderGroupBoxc.Items.Add(sFile)
            Next
            If SenderGroupBoxc.SelectedIndex = "-1" Then SenderGroupBoxc.SelectedIndex = "0"
            If PelneliaSelections4.Checked Then PelneliaSelections4_CheckedChanged(sender, e)
            PelneliaSelections4.Checked = True
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Opens SaveFileDialog2 for a non-empty list 2; the write happens in SaveFileDialog2_FileOk.
    ''' </summary>
    Private Sub SavePelneliaSel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SavePelneliaSel2.Click
        Try
            If SenderGroupBoxA.Items.Count = 0 Then
                MsgBox("There is Nothing to Save!" + Chr(13) + Chr(13) + "No hay nada para Guardar!")
                Exit Sub
            End If
            If SaveFileDialog2.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                SaveFileDialog2.Reset()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens SaveFileDialog3 for a non-empty list 3; the write happens in SaveFileDialog3_FileOk.
    ''' </summary>
    Private Sub SavePelneliaSel3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SavePelneliaSel3.Click
        Try
            If SenderGroupBoxb.Items.Count = 0 Then
                MsgBox("There is Nothing to Save!" + Chr(13) + Chr(13) + "No hay nada para Guardar!")
                Exit Sub
            End If
            If SaveFileDialog3.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                SaveFileDialog3.Reset()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens SaveFileDialog4 for a non-empty list 4; the write happens in SaveFileDialog4_FileOk.
    ''' </summary>
    Private Sub SavePelneliaSel4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SavePelneliaSel4.Click
        Try
            If SenderGroupBoxc.Items.Count = 0 Then
                MsgBox("There is Nothing to Save!" + Chr(13) + Chr(13) + "No hay nada para Guardar!")
                Exit Sub
            End If
            If SaveFileDialog4.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                SaveFileDialog4.Reset()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Empties list 2 and resets its saved title. Unchecking the four controls runs the handlers of
    ''' those that were checked, and each replaces the player list with its own list.
    ''' </summary>
    Private Sub addtoSenderList2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addtoSenderList2.Click
        Try
            SenderGroupBoxA.Items.Clear()
            PelneliaSelections2.Text = "PELNELIA SELECTIONS 2"
            My.Settings.SelectionTitle2 = PelneliaSelections2.Text
            My.Settings.Save()
            PelneliaSelections.Checked = False
            PelneliaSelections2.Checked = False
            PelneliaSelections3.Checked = False
            PelneliaSelections4.Checked = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same reset for list 3 and SelectionTitle3.
    ''' </summary>
    Private Sub addtoSenderList3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addtoSenderList3.Click
        Try
            SenderGroupBoxb.Items.Clear()
            PelneliaSelections3.Text = "PELNELIA SELECTIONS 3"
            My.Settings.SelectionTitle3 = PelneliaSelections3.Text
            My.Settings.Save()
            PelneliaSelections.Checked = False
            PelneliaSelections2.Checked = False
            PelneliaSelections3.Checked = False
            PelneliaSelections4.Checked = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same reset for list 4 and SelectionTitle4.
    ''' </summary>
    Private Sub addtoSenderList4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addtoSenderList4.Click
        Try
            SenderGroupBoxc.Items.Clear()
            PelneliaSelections4.Text = "PELNELIA SELECTIONS 4"
            My.Settings.SelectionTitle4 = PelneliaSelections4.Text
            My.Settings.Save()
            PelneliaSelections.Checked = False
            PelneliaSelections2.Checked = False
            PelneliaSelections3.Checked = False
            PelneliaSelections4.Checked = False
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Closing runs SelectionsLinks_FormClosing, so the fade-out plays first.
    ''' </summary>
    Private Sub CloseSelector_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseSelector.Click
        Try
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Writes list 2 with one entry per line, then records the path in SavedLinks2 and checks
    ''' DefaultLoadList2 so that the path becomes the stored startup list.
    ''' </summary>
    Private Sub SaveFileDialog2_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog2.FileOk
        Try
            Using z As New System.IO.StreamWriter(SaveFileDialog2.FileName)
                For i As Integer = 0 To SenderGroupBoxA.Items.Count - 1
                    z.WriteLine(SenderGroupBoxA.Items.Item(i))
                Next
            End Using
            SavedLinks2.Text = SaveFileDialog2.FileName
            DefaultLoadList2.CheckState = CheckState.Checked
            MsgBox("Saved." + Chr(13) + Chr(13) + "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." & Chr(13) & Chr(13) & "No guardado." & Chr(13) & Chr(13) & ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try
    End Sub

    ''' <summary>
    ''' Same save steps for list 3, into SavedLinks3 and DefaultLoadList3.
    ''' </summary>
    Private Sub SaveFileDialog3_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog3.FileOk
        Try
            Using z As New System.IO.StreamWriter(SaveFileDialog3.FileName)
                For i As Integer = 0 To SenderGroupBoxb.Items.Count - 1
                    z.WriteLine(SenderGroupBoxb.Items.Item(i))
                Next
            End Using
            SavedLinks3.Text = SaveFileDialog3.FileName
            DefaultLoadList3.CheckState = CheckState.Checked
            MsgBox("Saved." + Chr(13) + Chr(13) + "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." & Chr(13) & Chr(13) & "No guardado." & Chr(13) & Chr(13) & ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try
    End Sub

    ''' <summary>
    ''' Same save steps for list 4, into SavedLinks4 and DefaultLoadList4.
    ''' </summary>
    Private Sub SaveFileDialog4_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog4.FileOk
        Try
            Using z As New System.IO.StreamWriter(SaveFileDialog4.FileName)
                For i As Integer = 0 To SenderGroupBoxc.Items.Count - 1
                    z.WriteLine(SenderGroupBoxc.Items.Item(i))
                Next
            End Using
            SavedLinks4.Text = SaveFileDialog4.FileName
            DefaultLoadList4.CheckState = CheckState.Checked
            MsgBox("Saved." + Chr(13) + Chr(13) + "Guardado.", MsgBoxStyle.Exclamation, "Pelnelia")
        Catch ex As Exception
            MsgBox("Not saved." & Chr(13) & Chr(13) & "No guardado." & Chr(13) & Chr(13) & ex.Message, MsgBoxStyle.Critical, "Pelnelia")
        End Try
    End Sub

    ''' <summary>
    ''' Same exclusive-box logic for list 3, using SavedLinks3, SelectionList3 and SelLoadStrt3.
    ''' </summary>
    Private Sub DefaultLoadList3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DefaultLoadList3.CheckedChanged
        Try
            If DefaultLoadList3.CheckState = CheckState.Checked Then
                DefaultLoadList2.CheckState = CheckState.Unchecked
                DefaultLoadList.CheckState = CheckState.Unchecked
                DefaultLoadList4.CheckState = CheckState.Unchecked
                My.Settings.SelectionList2() = ""
                My.Settings.SelectionList1() = ""
                My.Settings.SelectionList4() = ""
                My.Settings.Save()

                If SavedLinks3.Text = "" Then
                    MsgBox("Copy & Paste your saved file or Resave the file." + Chr(13) + "Copiar y Anejar el Archivo o Regrabar el Archivo.", MsgBoxStyle.Information, "Pelnelia")
                    DefaultLoadList3.CheckState = CheckState.Unchecked
                    Exit Sub
                End If

                My.Settings.SelectionList3() = SavedLinks3.Text.ToString
                My.Settings.SelectionTitle3 = PelneliaSelections3.Text
                My.Settings.SelLoadStrt3() = True
                My.Settings.Save()


            Else
                My.Settings.SelectionList3() = ""
                My.Settings.SelLoadStrt3() = False
                PelneliaSelections3.Text = "PELNELIA SELECTIONS 3"
                My.Settings.Save()
                DefaultLoadList3.CheckState = CheckState.Unchecked
                Exit Sub
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Empties all four lists, then unchecks every PelneliaSelections control. Each one that was
    ''' checked copies its now-empty list to the player, so the player list is cleared only if at
    ''' least one was checked.
    ''' </summary>
    Private Sub EraseAllLists_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EraseAllLists.Click
        Try
            SenderListBox.Items.Clear()
            SenderGroupBoxA.Items.Clear()
            SenderGroupBoxb.Items.Clear()
            SenderGroupBoxc.Items.Clear()
            PelneliaSelections.Checked = False
            PelneliaSelections2.Checked = False
            PelneliaSelections3.Checked = False
            PelneliaSelections4.Checked = False
        Catch ex As Exception
        End Try
    End Sub
End Class
