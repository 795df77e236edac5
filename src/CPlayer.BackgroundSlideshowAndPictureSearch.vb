' Handlers on the player form run a background picture slideshow, a repeating picture search and a
' few panel and screen toggles. BackGPictureListbox holds picture paths. Timer365 moves its
' selection either one step at a time or to a random index, and MainPicTimmingSel and
' MainPicRandomChk are kept mutually exclusive around that one timer. Timer366 repeats the search
' by unchecking and then rechecking ActivarSelectores2 and PicChngeSel9 to PicChngeSel16, so the
' work of each search is whatever their own CheckedChanged handlers do. Several check boxes copy
' their state onto same-named controls on My.Forms.Menu. Each handler catches its exceptions; most
' drop them silently, and three try a recovery.
Option Compare Text

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

#Region " MAIN PICTURE LIST BOX OPTIONS + "

    ''' <summary>
    ''' Reads the chosen text file, appends its non-blank lines to WidgListBox8, shows the new count
    ''' and makes sure an item is selected.
    ''' </summary>
    Private Sub OpenFileDialog61_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog61.FileOk
        Try
            Dim LoadTheFile As New System.IO.StreamReader(OpenFileDialog61.FileName)
            Dim srclist As String = LoadTheFile.ReadToEnd()
            LoadTheFile.Close()
            ' Lines are split on CR and on LF, so CR LF and LF files both give one item a line.
            Dim words As String() = srclist.Split(New [Char]() {ControlChars.Cr, ControlChars.Lf})
            ' AddRange appends to what is already listed, so loading a second file adds to the
            ' list instead of replacing it.
            WidgListBox8.Items.AddRange(words)
            Dim searchKeywords As String = ""
            Dim i As Integer
            ' The loop runs from the end so that RemoveAt only shifts items already visited; a
            ' forward loop would skip the item after each removal.
            For i = WidgListBox8.Items.Count - 1 To 0 Step -1
                ' Whitespace-only lines go here, including the empty piece that splitting a CR LF
                ' pair leaves between the two separators.
                If (WidgListBox8.Items.Item(i).ToString().Trim().Length = 0) Then
                    WidgListBox8.Items.RemoveAt(i)
                ElseIf (WidgListBox8.Items.Item(i).ToString().IndexOf(searchKeywords) <= -1) Then
                    WidgListBox8.Items.RemoveAt(i)
                End If
            Next i
            WidgCount8.Text = WidgListBox8.Items.Count
            ' CInt("-1") is -1, meaning no selection. On an empty list, selecting index 0 throws
            ' ArgumentOutOfRangeException, and the empty Catch absorbs it.
            If WidgListBox8.SelectedIndex = CInt("-1") Then
                WidgListBox8.SelectedIndex = CInt("0")
            Else
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' ExtpClose2, ExtpClose3, ExtpClose4 and the handler bound to CloseWPTPnlMnu6 all do the same
    ''' thing: hide WebAndPicturesPanel.
    ''' </summary>
    Private Sub ExtpClose2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExtpClose2.Click
        Try
            WebAndPicturesPanel.Visible = False
        Catch ex As System.Exception
        End Try
    End Sub

    Private Sub ExtpClose3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExtpClose3.Click
        Try
            WebAndPicturesPanel.Visible = False
        Catch ex As System.Exception
        End Try
    End Sub

    Private Sub ExtpClose4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExtpClose4.Click
        Try
            WebAndPicturesPanel.Visible = False
        Catch ex As System.Exception
        End Try
    End Sub

    Private Sub ExtpClose5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseWPTPnlMnu6.Click
        Try
            WebAndPicturesPanel.Visible = False
        Catch ex As System.Exception
        End Try
    End Sub

    ''' <summary>
    ''' Copies the box's state to the Menu form's matching box. Both Unchecked and Indeterminate
    ''' reach the Else branch and become Unchecked there.
    ''' </summary>
    Private Sub ExtendWebColChk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExtendWebColChk.CheckedChanged
        Try
            If ExtendWebColChk.CheckState = CheckState.Checked Then
                My.Forms.Menu.ExtendWebColChk.CheckState = CheckState.Checked
            Else
                My.Forms.Menu.ExtendWebColChk.CheckState = CheckState.Unchecked
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Each tick advances the background picture in whichever mode is checked. The interval is
    ''' re-read from MainPicTimmingTxt as seconds on every tick.
    ''' </summary>
    Private Sub Timer365_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer365.Tick
        Try
            If MainPicTimmingSel.CheckState = CheckState.Checked Then
                Try
                    ' For example, "8" gives 8000 ms. The new interval governs the ticks that
                    ' follow; text that does not parse leaves the old interval in place.
                    Timer365.Interval = CInt(MainPicTimmingTxt.Text) * 1000
                Catch
                End Try
                ' Stepping past the last item throws. With 5 items, index 4 plus 1 is 5, which is
                ' out of range, and the Catch below goes back to index 0, so the slideshow wraps.
                ' On that tick backGStat is not increased.
                BackGPictureListbox.SelectedIndex += 1
                ' VB's + turns the label text into a number and adds 1, so "3" becomes "4". It
                ' counts the pictures shown.
                backGStat.Text += 1
            Else
            End If
            If MainPicRandomChk.CheckState = CheckState.Checked Then
                Try
                    Timer365.Interval = CInt(MainPicTimmingTxt.Text) * 1000
                Catch
                End Try
                Dim Randomnum2 As Integer
                ' A new Random is built on each tick, and a GUID hash seeds it, so ticks close
                ' together do not start from the same time-based seed.
                Dim rnd2 As New Random(Guid.NewGuid().GetHashCode())
                ' Next's upper bound is exclusive and comes from the quantity label. With "5" the
                ' result is 0 to 4. If the label is larger than the real count, the assignment
                ' below throws and the Catch refreshes the label.
                Randomnum2 = rnd2.Next(0, BAckGMainPicLbQty.Text)
                BackGPictureListbox.SelectedIndex = Randomnum2
                backGStat.Text += 1
            Else
            End If
        Catch
            ' This recovery also runs when the quantity label does not parse. It moves to the
            ' first picture, refreshes the quantity from the real item count, keeps one mode
            ' checked and starts Timer365 again.
            Try
                BackGPictureListbox.SelectedIndex = CInt("0")
                BAckGMainPicLbQty.Text = BackGPictureListbox.Items.Count
                If MainPicRandomChk.CheckState = CheckState.Checked Then
                    MainPicRandomChk.CheckState = CheckState.Checked
                Else
                    MainPicTimmingSel.CheckState = CheckState.Checked
                End If
                Timer365.Start()
            Catch
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Turning the box on starts Timer366, opens the pop-out picture boxes and checks the selector
    ''' boxes. Turning it off stops the timer.
    ''' </summary>
    Private Sub AutmSearchPicChk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutmSearchPicChk.CheckedChanged
        Try
            If AutmSearchPicChk.CheckState = CheckState.Checked Then
                ' With no interval set, the user confirms a default of 3600 seconds, which is one
                ' hour once Timer366_Tick turns it into milliseconds.
                If AutmSrchTimeSync.Text = "" Then
                    Dim Dresult As DialogResult = MessageBox.Show("Timing will be set to Auto Search in 1 hour." + Chr(13) + "Would you like to continue?" + Chr(13) + Chr(13) + "El Tiempo de búsqueda comenzará automáticamente en 1 hora." + Chr(13) + "¿Desea Continuar?", "Pelnelia Wizard / El Mago de Pelnelia", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                    If Dresult = Windows.Forms.DialogResult.Yes Then
                        AutmSrchTimeSync.Text = "3600"
                        ' Timer366 starts with whatever interval it already has. The 3600 is
                        ' applied only from its first tick on.
                        Timer366.Start()
                        ActivarSelectores2.CheckState = CheckState.Checked
                        ' Each pop-out box that is hidden is shown at a fixed tile position, and a
                        ' box already visible keeps its own size and place. The tiles span from x
                        ' 0 to 874 (476 + 398 and 685 + 189) and from y 25 to 656 (467 + 189 and
                        ' 289 + 367). Neighbours overlap by one pixel: CreatePic1 ends at x 239
                        ' and CreatePic2 starts at x 238.
                        If CreatePic1.Visible = True Then
                        Else
                            CreatePic1.Visible = True
                            CreatePic1.Size = New System.Drawing.Size(239, 222)
                            CreatePic1.Location = New Point(0, 25)
                        End If
                        If CreatePic2.Visible = True Then
                        Else
                            CreatePic2.Visible = True
                            CreatePic2.Size = New System.Drawing.Size(239, 443)
                            CreatePic2.Location = New Point(238, 25)
                        End If
                        If CreatePic3.Visible = True Then
                        Else
                            CreatePic3.Visible = True
                            CreatePic3.Size = New System.Drawing.Size(398, 265)
                            CreatePic3.Location = New Point(476, 25)
                        End If
                        If CreatePic4.Visible = True Then
                        Else
                            CreatePic4.Visible = True
                            CreatePic4.Size = New System.Drawing.Size(210, 179)
                            CreatePic4.Location = New Point(476, 289)
                        End If
                        If CreatePic5.Visible = True Then
                        Else
                            CreatePic5.Visible = True
                            CreatePic5.Size = New System.Drawing.Size(239, 222)
                            CreatePic5.Location = New Point(0, 246)
                        End If
                        If CreatePic6.Visible = True Then
                        Else
                            CreatePic6.Visible = True
                            CreatePic6.Size = New System.Drawing.Size(477, 189)
                            CreatePic6.Location = New Point(0, 467)
                        End If
                        If CreatePic7.Visible = True Then
                        Else
                            CreatePic7.Visible = True
                            CreatePic7.Size = New System.Drawing.Size(210, 189)
                            CreatePic7.Location = New Point(476, 467)
                        End If
                        If CreatePic8.Visible = True Then
                        Else
                            CreatePic8.Visible = True
                            CreatePic8.Size = New System.Drawing.Size(189, 367)
                            CreatePic8.Location = New Point(685, 289)
                        End If
                        ' These boxes are checked again after the outer End If. The second
                        ' assignment raises no CheckedChanged event, because the state does not
                        ' change.
                        PicChngeSel9.CheckState = CheckState.Checked
                        PicChngeSel10.CheckState = CheckState.Checked
                        PicChngeSel11.CheckState = CheckState.Checked
                        PicChngeSel12.CheckState = CheckState.Checked
                        PicChngeSel13.CheckState = CheckState.Checked
                        PicChngeSel14.CheckState = CheckState.Checked
                        PicChngeSel15.CheckState = CheckState.Checked
                        PicChngeSel16.CheckState = CheckState.Checked
                    Else
                        ' Unchecking the box here runs this handler again, and that pass takes the
                        ' outer Else branch. The pop-out picture boxes below are then left alone.
                        Timer366.Stop()
                        AutmSearchPicChk.CheckState = CheckState.Unchecked
                        Exit Sub
                    End If
                Else
                    ' An interval is already set, so the search starts without asking and uses the
                    ' same tile layout as the Yes branch.
                    Timer366.Start()
                    ActivarSelectores2.CheckState = CheckState.Checked
                    If CreatePic1.Visible = True Then
                    Else
                        CreatePic1.Visible = True
                        CreatePic1.Size = New System.Drawing.Size(239, 222)
                        CreatePic1.Location = New Point(0, 25)
                    End If
                    If CreatePic2.Visible = True Then
                    Else
                        CreatePic2.Visible = True
                        CreatePic2.Size = New System.Drawing.Size(239, 443)
                        CreatePic2.Location = New Point(238, 25)
                    End If
                    If CreatePic3.Visible = True Then
                    Else
                        CreatePic3.Visible = True
                        CreatePic3.Size = New System.Drawing.Size(398, 265)
                        CreatePic3.Location = New Point(476, 25)
                    End If
                    If CreatePic4.Visible = True Then
                    Else
                        CreatePic4.Visible = True
                        CreatePic4.Size = New System.Drawing.Size(210, 179)
                        CreatePic4.Location = New Point(476, 289)
                    End If
                    If CreatePic5.Visible = True Then
                    Else
                        CreatePic5.Visible = True
                        CreatePic5.Size = New System.Drawing.Size(239, 222)
                        CreatePic5.Location = New Point(0, 246)
                    End If
                    If CreatePic6.Visible = True Then
                    Else
                        CreatePic6.Visible = True
                        CreatePic6.Size = New System.Drawing.Size(477, 189)
                        CreatePic6.Location = New Point(0, 467)
                    End If
                    If CreatePic7.Visible = True Then
                    Else
                        CreatePic7.Visible = True
                        CreatePic7.Size = New System.Drawing.Size(210, 189)
                        CreatePic7.Location = New Point(476, 467)
                    End If
                    If CreatePic8.Visible = True Then
                    Else
                        CreatePic8.Visible = True
                        CreatePic8.Size = New System.Drawing.Size(189, 367)
                        CreatePic8.Location = New Point(685, 289)
                    End If
                End If
                ' Both the confirmed branch and the branch that already has an interval reach this
                ' point. The No branch has already left with Exit Sub.
                PicChngeSel9.CheckState = CheckState.Checked
                PicChngeSel10.CheckState = CheckState.Checked
                PicChngeSel11.CheckState = CheckState.Checked
                PicChngeSel12.CheckState = CheckState.Checked
                PicChngeSel13.CheckState = CheckState.Checked
                PicChngeSel14.CheckState = CheckState.Checked
                PicChngeSel15.CheckState = CheckState.Checked
                PicChngeSel16.CheckState = CheckState.Checked
            Else
                ' In this branch the box is already unchecked unless it was Indeterminate. Setting
                ' Unchecked from Indeterminate raises the event once more and comes back here.
                AutmSearchPicChk.CheckState = CheckState.Unchecked
                Timer366.Stop()
            End If
        Catch ex As System.Exception
        End Try
    End Sub

    ''' <summary>
    ''' Each tick reruns the search by unchecking and then rechecking the selector boxes, so each
    ''' box's CheckedChanged handler fires twice, and then it bumps the search counter.
    ''' </summary>
    Private Sub Timer366_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer366.Tick
        Try
            If AutmSearchPicChk.CheckState = CheckState.Checked Then
                ' The interval only takes effect from the second tick on, so the first search runs
                ' after the interval the timer already had. For example, "3600" gives 3,600,000
                ' ms. Text that does not parse, or a value of zero or less, throws; the interval
                ' then stays as it was and the search still runs.
                Try
                    Timer366.Interval = CInt(AutmSrchTimeSync.Text) * 1000
                Catch
                End Try
                ' All the boxes must go to Unchecked first. Setting Checked on a box that is
                ' already checked raises no event, so the search would not run again.
                ActivarSelectores2.CheckState = CheckState.Unchecked
                PicChngeSel9.CheckState = CheckState.Unchecked
                PicChngeSel10.CheckState = CheckState.Unchecked
                PicChngeSel11.CheckState = CheckState.Unchecked
                PicChngeSel12.CheckState = CheckState.Unchecked
                PicChngeSel13.CheckState = CheckState.Unchecked
                PicChngeSel14.CheckState = CheckState.Unchecked
                PicChngeSel15.CheckState = CheckState.Unchecked
                PicChngeSel16.CheckState = CheckState.Unchecked
                ' Sleep blocks the UI thread for 50 ms, and no window messages are handled between
                ' the two passes.
                System.Threading.Thread.Sleep(50)
                ActivarSelectores2.CheckState = CheckState.Checked
                PicChngeSel9.CheckState = CheckState.Checked
                PicChngeSel10.CheckState = CheckState.Checked
                PicChngeSel11.CheckState = CheckState.Checked
                PicChngeSel12.CheckState = CheckState.Checked
                PicChngeSel13.CheckState = CheckState.Checked
                PicChngeSel14.CheckState = CheckState.Checked
                PicChngeSel15.CheckState = CheckState.Checked
                PicChngeSel16.CheckState = CheckState.Checked
                ' As with backGStat, VB converts the text to a number and adds 1.
                NumOfSearchs.Text = NumOfSearchs.Text + 1
            Else
                ' The box can be cleared between ticks, so the timer stops itself here rather than
                ' relying on the box's handler alone.
                Timer366.Stop()
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the state onto the Menu form and starts or stops Timer331, with a default input of
    ''' "10" when the box is blank.
    ''' </summary>
    Private Sub ActvSmartCollage_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActvSmartCollage.CheckedChanged
        Try
            If ActvSmartCollage.CheckState = CheckState.Checked Then
                My.Forms.Menu.ActvSmartCollage.CheckState = CheckState.Checked
                If SmartCollageInp.Text = "" Then
                    SmartCollageInp.Text = "10"
                Else
                End If
                Timer331.Start()
            Else
                Timer331.Stop()
                ' This only has an effect when the state was Indeterminate. It then raises the
                ' event again, and that pass stops Timer331 too.
                ActvSmartCollage.CheckState = CheckState.Unchecked
                My.Forms.Menu.ActvSmartCollage.CheckState = CheckState.Unchecked
            End If
        Catch ex As System.Exception
        End Try
    End Sub

    ''' <summary>
    ''' Turns sequential mode on or off. The body runs twice; the second pass finds the state
    ''' already set and changes nothing.
    ''' </summary>
    Private Sub MainPicTimmingSel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainPicTimmingSel.CheckedChanged
        Try
            If MainPicTimmingSel.CheckState = CheckState.Checked Then
                ' Unchecking random mode runs MainPicRandomChk's handler, which stops Timer365.
                ' The Start that follows has to come after this line, or the timer would be left
                ' stopped.
                MainPicRandomChk.CheckState = CheckState.Unchecked
                If MainPicTimmingTxt.Text = "" Then
                    ' A blank interval defaults to 8 seconds, which is the value Timer365_Tick
                    ' reads.
                    MainPicTimmingTxt.Text = "8"
                Else
                End If
                Timer365.Start()
            Else
                MainPicTimmingSel.CheckState = CheckState.Unchecked
                Timer365.Stop()
                ' The random box is enabled again whenever sequential mode is turned off.
                MainPicRandomChk.Enabled = True
            End If
            If MainPicTimmingSel.CheckState = CheckState.Checked Then
                MainPicRandomChk.CheckState = CheckState.Unchecked
                If MainPicTimmingTxt.Text = "" Then
                    MainPicTimmingTxt.Text = "8"
                Else
                End If
                Timer365.Start()
            Else
                MainPicTimmingSel.CheckState = CheckState.Unchecked
                Timer365.Stop()
                MainPicRandomChk.Enabled = True
            End If
        Catch
            ' On any failure the handler falls back to sequential mode at 8 seconds, and the timer
            ' keeps running.
            Try
                MainPicTimmingTxt.Text = "8"
                MainPicTimmingSel.CheckState = CheckState.Checked
                Timer365.Start()
            Catch
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Checking the box puts Screener into picture mode: ScreenPic fills the window and the player
    ''' is hidden and docked off. Unchecking brings the player back unless browser mode is on.
    ''' </summary>
    Private Sub ScreenPictureCall_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScreenPictureCall.CheckedChanged
        Try
            If ScreenPictureCall.CheckState = CheckState.Checked Then
                ' Both branches set the same layout. The only difference is that a hidden Screener
                ' is shown first.
                If Screener.Visible = False Then
                    Screener.Show()
                    Screener.ScreenPic.Dock = DockStyle.Fill
                    Screener.ScreenPic.Visible = True
                    Screener.MainCmMediaPlayer.Dock = DockStyle.None
                    Screener.PlayerPanel.Visible = False
                    Screener.MainCmMediaPlayer.Visible = False
                    ' The player toggle stays disabled while picture mode is on, and the Else
                    ' branch enables it again.
                    ScreenPlayerCall.Enabled = False
                Else
                    Screener.ScreenPic.Dock = DockStyle.Fill
                    Screener.ScreenPic.Visible = True
                    Screener.MainCmMediaPlayer.Dock = DockStyle.None
                    Screener.PlayerPanel.Visible = False
                    Screener.MainCmMediaPlayer.Visible = False
                    ScreenPlayerCall.Enabled = False
                End If
                ' Picking item 0 when nothing is selected gives the screen a picture at once. An
                ' empty list throws here, and the Catch absorbs it.
                If BackGPictureListbox.SelectedIndex = CInt("-1") Then
                    BackGPictureListbox.SelectedIndex = CInt("0")
                End If
            Else
                ScreenPictureCall.CheckState = CheckState.Unchecked
                ScreenPictureCall.Enabled = True
                ScreenPlayerCall.Enabled = True
                ScreenBrowserCall.Enabled = True
                Screener.ScreenPic.Dock = DockStyle.None
                Screener.ScreenPic.Visible = False
                ' With browser mode checked, the player stays hidden.
                If ScreenBrowserCall.CheckState = CheckState.Checked Then
                Else
                    Screener.MainCmMediaPlayer.Dock = DockStyle.Fill
                    Screener.PlayerPanel.Visible = False
                    Screener.MainCmMediaPlayer.Visible = True
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of MainPicTimmingSel_CheckedChanged for random mode, with the same doubled body and
    ''' the same 8-second fallback.
    ''' </summary>
    Private Sub MainPicRandomChk_CheckedChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainPicRandomChk.CheckedChanged
        Try
            If MainPicRandomChk.CheckState = CheckState.Checked Then
                ' Unchecking sequential mode runs its handler, which stops Timer365 and enables
                ' this box. The Start below must follow that call.
                MainPicTimmingSel.CheckState = CheckState.Unchecked
                If MainPicTimmingTxt.Text = "" Then
                    MainPicTimmingTxt.Text = "8"
                Else
                End If
                Timer365.Start()
            Else
                MainPicRandomChk.CheckState = CheckState.Unchecked
                Timer365.Stop()
            End If
            If MainPicRandomChk.CheckState = CheckState.Checked Then
                MainPicTimmingSel.CheckState = CheckState.Unchecked
                If MainPicTimmingTxt.Text = "" Then
                    MainPicTimmingTxt.Text = "8"
                Else
                End If
                Timer365.Start()
            Else
                MainPicRandomChk.CheckState = CheckState.Unchecked
                Timer365.Stop()
            End If
        Catch ex As System.Exception
            ' If something throws, the handler forces random mode at 8 seconds and restarts the
            ' timer.
            Try
                MainPicTimmingTxt.Text = "8"
                MainPicRandomChk.CheckState = CheckState.Checked
                Timer365.Start()
            Catch
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Adds one chosen file to the picture list and refreshes the quantity label that random mode
    ''' uses as its upper bound.
    ''' </summary>
    Private Sub MainPicAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainPicAdd.Click
        Try
            OpenFileDialog1.Title = "Pelnelia"
            OpenFileDialog1.Filter = "All Files |*.*"
            OpenFileDialog1.Multiselect = False
            ' Reset clears Title, Filter and Multiselect, which is why they are set again on every
            ' click.
            If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then
                OpenFileDialog1.Reset()
            Else
                ' Paths are appended with no check for duplicates, and a repeated path counts
                ' toward the quantity.
                BackGPictureListbox.Items.Add(OpenFileDialog1.FileName)
                BAckGMainPicLbQty.Text = BackGPictureListbox.Items.Count
            End If
            ' This block runs whether or not a file was chosen. It saves SelectionLink's text,
            ' records the playlist as hidden and hides ChordsDJList1.
            Try
                My.Settings.SelectionSLink = SelectionLink.Text
                My.Settings.Save()
                My.Settings.HidingPlist = "Hide"
                My.Settings.Save()
                ChordsDJList1.Visible = False
                HidePlist.CheckState = CheckState.Unchecked
            Catch ex As System.Exception
            End Try
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Cancel resets the dialog, so the next time it opens it starts from default settings rather
    ''' than the last choice.
    ''' </summary>
    Private Sub MainPicListFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainPicListFont.Click
        Try
            If FontDialog1.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
            Else
                BackGPictureListbox.Font = FontDialog1.Font
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads the selected path into MainPictureChordM, saves it to My.Settings.chordsmnPIC and
    ''' shows it in MainPicTextBox.
    ''' </summary>
    Private Sub MainPicSaveBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainPicSaveBtn.Click
        Try
            ' If nothing is selected, or the file is not an image, this throws. The Catch skips
            ' the save and the "Saved." message together.
            MainPictureChordM.Image = Image.FromFile(CType(BackGPictureListbox.SelectedItem, String))
            MainPictureChordM.ImageLocation = BackGPictureListbox.SelectedItem
            My.Settings.chordsmnPIC = MainPictureChordM.ImageLocation
            My.Settings.Save()
            MainPicTextBox.Text = MainPictureChordM.ImageLocation
            ' The confirmation is reached only after the image loads and the settings are saved.
            MsgBox("Saved." + vbCr + vbCr + "Guardado.", MsgBoxStyle.Information, "Pelnelia")
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Only shows SaveFileDialog19. The result of ShowDialog is not checked here.
    ''' </summary>
    Private Sub MainPicListSaveBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainPicListSaveBtn.Click
        Try
            SaveFileDialog19.ShowDialog()
        Catch ex As System.Exception
        End Try
    End Sub


#End Region  ' MAIN PICTURE LIST BOX OPTIONS

End Class
