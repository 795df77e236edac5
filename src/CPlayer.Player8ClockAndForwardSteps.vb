' Runs the eighth deck of a multi-deck player form and the forward-step buttons for several other
' decks. A Timer20 tick refreshes the clock, the progress bar and the time labels for cmplayer8.
' When fading is on, the same tick hands playback to deck 1 or deck 7 near the end of the track.
' Other handlers load, start, stop, fade out and set the volume of deck 8, and step the lists of
' decks 2, 3, 6 and 7 forward (plus a deck-5 routine with no Handles clause). Decks share the
' SelectionRunning and indexingNum1 labels and timer pairs such as Timer14/Timer20 and
' Timer13/Timer19, which are started and stopped across handlers. Option Compare Text makes string
' comparisons here ignore case, and every handler swallows its exceptions, so a failed step leaves
' the form partly updated.
Option Compare Text
Imports Microsoft.Win32
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs on each Timer20 tick while deck 8 plays. The outer Try means any exception, for example
    ''' from reading the current media, ends the tick with no further updates. This handler never
    ''' stops Timer20 itself, so the handover block below runs again on every tick while its
    ''' condition holds.
    ''' </summary>
    Sub Timer20_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer20.Tick
        Try
            STimeLabel.Text = CStr(TimeOfDay)
            DaTeLabel.Text = CStr(Today)
            PicQuick8.BackgroundImage = My.Resources.media
            ProgressBar8.Increment(1)
            ' Duration and currentPosition are Doubles, so storing them as Integer rounds to whole
            ' seconds: a 185.6 s track gives 186.
            Dim PbarLenght8 As Integer = cmplayer8.currentMedia.duration
            Dim CurrentProg8 As Integer = cmplayer8.Ctlcontrols.currentPosition
            ' Maximum is assigned before Value so the position fits the range, and this Value
            ' assignment overrides the Increment above on the same tick.
            ProgressBar8.Maximum = cmplayer8.currentMedia.duration
            ProgressBar8.Value = cmplayer8.Ctlcontrols.currentPosition
            If (PlayerOcho.Visible = True) Then
                matchPlayersIcons()
            End If
            SongMaxSeconds8.Text = PbarLenght8
            SongsCurrentStatus8.Text = CurrentProg8
            ' Minutes are shown as a decimal, not as minutes and seconds: 186 s gives 186 / 60 =
            ' 3.1, displayed as "3.10".
            SongsMinutes8.Text = FormatNumber(CDec(CStr(PbarLenght8 / 60)), 2)
            songinMin8.Text = SongsMinutes8.Text
            ' FormatNumber returns strings that are turned back into numbers for the division.
            ' With 186 s total and 40 s played, (186 - 40) / 60 ≈ 2.43 minutes left, again as a
            ' decimal.
            songMinleft8.Text = FormatNumber(CDec(CStr((FormatNumber(PbarLenght8, 2) / 60) - (FormatNumber(CurrentProg8, 2) / 60))), 2)
            SongsTimeLeft8.Text = songMinleft8.Text
            Dim CalculEs8 As Integer
            ' Whole seconds remaining; the fade tests below read this back from PlayStime8.Text
            ' and compare it numerically through implicit conversion.
            CalculEs8 = PbarLenght8 - CurrentProg8
            PlayStime8.Text = CalculEs8
            Dim tci_minus8 As Integer
            ' Seconds left before the fade should start. Example: 146 s left with UserInputSeconds
            ' "10" gives 136, so the handover fires once 10 s or less remain. An empty or
            ' non-numeric UserInputSeconds counts as 0.
            tci_minus8 = PlayStime8.Text - Val(UserInputSeconds.Text)
            ' The ElseIf below reads the handover countdown back from this label rather than from
            ' the local variable.
            fintimetxt8.Text = tci_minus8

            ' With this box unchecked, the tick only updates the display and never starts another
            ' deck.
            If FadeOutInScnds.CheckState = CheckState.Checked Then
                ' The 5-second test comes first, so it also covers lead times under 5. With
                ' UserInputSeconds "3", the handover still starts at 5 s left, not at 3.
                If (PlayStime8.Text <= 5) Then
                    ' Both labels are forced to 5 only on this branch; the ElseIf branch leaves
                    ' them unchanged.
                    FadeOverride.Text = 5
                    FadesInTime8.Text = "5"
                    ' A missing selection in ChordsDJList1 gives CStr(Nothing) = "", which sends
                    ' playback to deck 7 with its own list selection; otherwise deck 1 takes over
                    ' through player1().
                    If CStr(ChordsDJList1.SelectedItem) = "" Then
                        ' Timer49 is started before the inner Try, so it runs even if starting the
                        ' next deck fails.
                        Timer49.Start()
                        Try
                            ' Volume is set before URL, so deck 7 uses TrackBar7's level from the
                            ' start of the new file.
                            cmplayer7.settings.volume = TrackBar7.Value
                            cmplayer7.URL = (ChordsDJList7.SelectedItem)
                            SelectionRunning.Text = ChordsDJList7.SelectedItem
                            ' indexingNum1 shows a 1-based position: SelectedIndex 2 displays 3,
                            ' and no selection (-1) displays 0.
                            indexingNum1.Text = ChordsDJList7.SelectedIndex + 1
                            ' The group is opened only when it is not already at its 195-pixel
                            ' height and AutoOpenPlayers is checked. In that case the down button
                            ' is hidden, the up button is shown and Timer62 is enabled.
                            If Not PlayerGroup7.Height = 195 Then
                                If AutoOpenPlayers.Checked = True Then
                                    Groupdown7.Visible = False
                                    Timer62.Enabled = True
                                    GroupUp7.Visible = True
                                End If
                            End If
                            ' Timer13 and Timer19 are the same pair that fowardselec6_Click stops
                            ' when resetting deck 7.
                            Timer13.Start()
                            Timer19.Enabled = True
                        Catch

                        End Try
                    Else
                        Timer49.Start()
                        Try
                            ' Unlike the ElseIf branch, this path does not update SelectionRunning
                            ' or indexingNum1 after player1().
                            player1()
                            My.Forms.Menu.Unpause.Enabled = True
                            If Not PlayerGroup1.Height = 195 Then
                                If AutoOpenPlayers.Checked = True Then
                                    Groupdown.Visible = False
                                    Timer50.Enabled = True
                                    GroupUp.Visible = True
                                End If
                            End If
                        Catch

                        End Try
                    End If
                ElseIf (fintimetxt8.Text <= 0) Then
                    If CStr(ChordsDJList1.SelectedItem) = "" Then
                        Timer49.Start()
                        Try
                            cmplayer7.settings.volume = TrackBar7.Value
                            cmplayer7.URL = (ChordsDJList7.SelectedItem)
                            SelectionRunning.Text = ChordsDJList7.SelectedItem
                            indexingNum1.Text = ChordsDJList7.SelectedIndex + 1
                            If Not PlayerGroup7.Height = 195 Then
                                If AutoOpenPlayers.Checked = True Then
                                    Groupdown7.Visible = False
                                    Timer62.Enabled = True
                                    GroupUp7.Visible = True
                                End If
                            End If
                            Timer13.Start()
                            Timer19.Enabled = True
                        Catch
                        End Try
                    Else
                        Timer49.Start()
                        Try
                            player1()
                            My.Forms.Menu.Unpause.Enabled = True
                            ' This branch records deck 1's selection and its 1-based position
                            ' after player1().
                            SelectionRunning.Text = ChordsDJList1.SelectedItem
                            indexingNum1.Text = CStr(ChordsDJList1.SelectedIndex + 1)
                            If Not PlayerGroup1.Height = 195 Then
                                If AutoOpenPlayers.Checked = True Then
                                    Groupdown.Visible = False
                                    Timer50.Enabled = True
                                    GroupUp.Visible = True
                                End If
                            End If
                        Catch
                        End Try
                    End If
                End If
            End If
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Calls player8() and then shows the player control; if player8() throws, the control's
    ''' visibility is left unchanged.
    ''' </summary>
    Sub playselecPno2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playselec8.Click
        Try
            player8()
            cmplayer8.Visible = True
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Opens the global functions panel at a fixed size and position and hides the name, hover and
    ''' web/picture panels so only it shows.
    ''' </summary>
    Sub PictureBox2_Click_5(ByVal sender As Object, ByVal e As System.EventArgs) Handles Functions.Click
        Try
            GlobalfunctionsPanel.Size = New System.Drawing.Size(868, 195)
            GlobalfunctionsPanel.Location = New System.Drawing.Point(0, 25)
            GlobalfunctionsPanel.Visible = True
            GlobalFGroup.Visible = True
            GfUp.Visible = False
            GFDown.Visible = True
            GlobalFClosebtn.Visible = False
            GlobConFClose.Visible = True
            PlayYourNamePanel.Visible = False
            PictureHoverPanel.Visible = False
            WebAndPicturesPanel.Visible = False
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Fades deck 8 out by lowering TrackBar8 and copying it to cmplayer8's volume each tick until
    ''' it reaches 0, then stops itself.
    ''' </summary>
    Sub Timer32_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer32.Tick
        Try
            ' The interval is set inside the tick, so the first tick uses whatever interval
            ' Timer32 already had. After that, the same 5 is both the period and the step, so a
            ' fade from 100 takes 20 ticks.
            Timer32.Interval = 5
            ' Math.Max clamps at 0, so a value of 3 drops to 0 instead of going negative, which
            ' the TrackBar would reject.
            TrackBar8.Value = Math.Max(0, TrackBar8.Value - Timer32.Interval)
            cmplayer8.settings.volume = TrackBar8.Value
            If PlayerOcho.Visible = True Then
                PlayerOcho.MainTrackBar.Value = TrackBar8.Value
                ' The mirrored label shows one less than the value: 50 displays "49%".
                PlayerOcho.LabelOpacity.Text = CStr(PlayerOcho.MainTrackBar.Value - 1) + "%"
            End If
            ' Timer32 stays stopped after this until volumeminzer8_Click starts it again.
            If TrackBar8.Value <= 0 Then
                Timer32.Stop()
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Adds files to deck 8's list through a multi-select dialog. The first load resets the deck 8
    ''' counters; later loads append files and add to the counters.
    ''' </summary>
    Sub SeleclistPno2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Selectlist8.Click
        Try

            ' An empty list is treated as a fresh load; otherwise the new files are appended after
            ' the existing ones.
            If ChordsDJList8.Items.Count = 0 Then
                Dim strFolderPath2 As String
                Dim ex2 As System.Exception

                Try
                    OpenFileDialog8.Multiselect = True
                    If OpenFileDialog8.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ' Reset on cancel returns the dialog to its defaults; Multiselect is set
                        ' again before every ShowDialog, so multi-select still works next time.
                        OpenFileDialog8.Reset()
                        Exit Sub
                    Else
                        For Each strFolderPath2 In OpenFileDialog8.FileNames
                            Me.ChordsDJList8.Items.Add(strFolderPath2)
                        Next

                        ' All counters start from this batch: 12 files give 12 not played, 12
                        ' total, 0 played and a TCount8 of 12.
                        trackPlayer8Notplay.Text = ChordsDJList8.Items.Count
                        trackPlayer8.Text = ChordsDJList8.Items.Count
                        trackPlayer8Played.Text = 0
                        FadesInTime8.Text = 0
                        TCount8.Text = ChordsDJList8.Items.Count

                        ' Comparing with "-1" converts the string to a number. With nothing
                        ' selected, the first file is selected so a later play has an item.
                        If ChordsDJList8.SelectedIndex = "-1" Then
                            ChordsDJList8.SelectedIndex = "0"
                        End If
                    End If
                Catch ex2
                    Exit Sub
                End Try

            Else
                Dim strFolderPath2 As String
                ' TransitionList is cleared so that after the loop it holds only this batch, and
                ' its count gives the number of files just added.
                TransitionList.Items.Clear()
                Try
                    OpenFileDialog8.Multiselect = True
                    If OpenFileDialog8.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        OpenFileDialog8.Reset()
                        Exit Sub
                    Else
                        For Each strFolderPath2 In OpenFileDialog8.FileNames
                            Me.ChordsDJList8.Items.Add(strFolderPath2)
                            Me.TransitionList.Items.Add(strFolderPath2)
                        Next

                        ' + on a numeric string and an Integer adds numerically: "12" plus a batch
                        ' of 3 gives 15. The played and fade counters are left as they are on this
                        ' path.
                        trackPlayer8Notplay.Text = trackPlayer8Notplay.Text + TransitionList.Items.Count
                        trackPlayer8.Text = trackPlayer8.Text + TransitionList.Items.Count

                        ' TCount8 is recounted from the whole list rather than incremented.
                        TCount8.Text = ChordsDJList8.Items.Count

                        If ChordsDJList8.SelectedIndex = "-1" Then
                            ChordsDJList8.SelectedIndex = "0"
                        End If
                    End If
                Catch

                End Try
            End If
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Copies the master box's state to all eight per-deck auto-volume boxes; each box whose value
    ''' actually changes raises its own CheckedChanged event.
    ''' </summary>
    Sub CheckBoxVolumeLowering_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxVolumeControl.CheckedChanged
        Try
            If CheckBoxVolumeControl.CheckState = CheckState.Checked Then
                CheckBoxPly1AutVol.Checked = True
                CheckBoxPly2AutVol.Checked = True
                CheckBoxPly3AutVol.Checked = True
                CheckBoxPly4AutVol.Checked = True
                CheckBoxPly5AutVol.Checked = True
                CheckBoxPly6AutVol.Checked = True
                CheckBoxPly7AutVol.Checked = True
                CheckBoxPly8AutVol.Checked = True
            Else
                CheckBoxPly1AutVol.Checked = False
                CheckBoxPly2AutVol.Checked = False
                CheckBoxPly3AutVol.Checked = False
                CheckBoxPly4AutVol.Checked = False
                CheckBoxPly5AutVol.Checked = False
                CheckBoxPly6AutVol.Checked = False
                CheckBoxPly7AutVol.Checked = False
                CheckBoxPly8AutVol.Checked = False
            End If
        Catch

        End Try
    End Sub

    Sub volumeminzer4_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles volumeminzer4.Click
        Try
            Timer28.Start()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Starts the Timer32 fade-out of deck 8. Clicking again while the fade runs keeps the timer
    ''' running without restarting the fade.
    ''' </summary>
    Sub volumeminzer8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles volumeminzer8.Click
        Try
            Timer32.Start()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Shows SearchOptPanel at a fixed 273 by 239 size; its position is left unchanged.
    ''' </summary>
    Sub player8zoom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchFiles8.Click
        Try
            SearchOptPanel.Size = New System.Drawing.Size(273, 239)
            SearchOptPanel.Visible = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Hides deck 8's player control; the playerView8 handler below shows it again.
    ''' </summary>
    Sub ViewFrontPic8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerhide8.Click
        Try
            cmplayer8.Visible = False
        Catch
        End Try
    End Sub

    Sub HideFrontPic8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playerView8.Click
        Try
            cmplayer8.Visible = True
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Calls weboff4() when ConfPlayView2 is "Active", compared case-insensitively under Option
    ''' Compare Text, and WebOff() otherwise, then hides cmplayer8.
    ''' </summary>
    Sub GotoWebPage8_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GotoWebPage8.Click
        Try
            If My.Settings.ConfPlayView2 = "Active" Then
                weboff4()
                ' Whether or not webdjbrow8 is set, ViewWebBrw8 ends up enabled and GotoWebPage8
                ' disabled until something re-enables it.
                If My.Settings.webdjbrow8 = Nothing Then
                    ViewWebBrw8.Enabled = True
                    GotoWebPage8.Enabled = False
                Else
                    ViewWebBrw8.Enabled = True
                    GotoWebPage8.Enabled = False
                End If
                cmplayer8.Visible = False
            Else
                WebOff()
                If My.Settings.webdjbrow8 = Nothing Then
                    ViewWebBrw8.Enabled = True
                    GotoWebPage8.Enabled = False
                Else
                    ViewWebBrw8.Enabled = True
                    GotoWebPage8.Enabled = False
                End If
                cmplayer8.Visible = False
            End If
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Applies TrackBar4's position to cmplayer4's volume and mirrors it onto Player4's main
    ''' trackbar and percentage label when that form is visible.
    ''' </summary>
    Sub TrackBar7_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar4.Scroll
        Try
            cmplayer4.settings.volume = TrackBar4.Value
            If My.Forms.Player4.Visible = True Then
                My.Forms.Player4.MainTrackBar.Value = TrackBar4.Value
                My.Forms.Player4.LabelOpacity.Text = CStr(TrackBar4.Value) + "%"
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern for deck 8 and PlayerOcho, except the label shows the exact value: 50 displays
    ''' "50%".
    ''' </summary>
    Sub TrackBar8_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar8.Scroll
        Try
            cmplayer8.settings.volume = TrackBar8.Value
            If PlayerOcho.Visible = True Then
                PlayerOcho.MainTrackBar.Value = TrackBar8.Value
                PlayerOcho.LabelOpacity.Text = CStr(TrackBar8.Value) + "%"
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Stopping Timer20 also ends the clock, progress and auto-handover updates above. PlayerOcho's
    ''' buttons are synced only while that form is visible.
    ''' </summary>
    Sub stopselec8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stopselec8.Click
        Try
            playselec8.Visible = True
            Pause8.Visible = False
            Unpause8.Visible = False
            Timer14.Stop()
            Timer20.Stop()
            ProgressBar8.Value = 0
            PicQuick8.BackgroundImage = My.Resources.photo
            cmplayer8.URL = ""
            If PlayerOcho.Visible = True Then
                PlayerOcho.MainUnpause.Visible = False
                PlayerOcho.MainPause.Visible = False
                PlayerOcho.MainPlay.Visible = True
            End If
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Forward step for deck 2. When randomplayers is checked, the deck is first reset the same way
    ''' a stop does; then the selection moves down one and player2() is called.
    ''' </summary>
    Sub fowardselec2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles fowardselec2.Click
        Try
            If randomplayers.CheckState = CheckState.Checked Then
                Try
                    playselec2.Visible = True
                    Pause2.Visible = False
                    Unpause2.Visible = False
                    Timer2.Stop()
                    Timer8.Stop()
                    PicQuick2.BackgroundImage = My.Resources.photo
                    ProgressBar2.Value = 0
                    cmplayer2.URL = ""
                    If My.Forms.Player2.Visible = True Then
                        My.Forms.Player2.MainUnpause.Visible = False
                        My.Forms.Player2.MainPause.Visible = False
                        My.Forms.Player2.MainPlay.Visible = True
                    End If
                Catch

                End Try
            End If

            ' A list with a single file never advances. With no selection, index -1 becomes 0 and
            ' the first file is used. On the last file, setting an index past the end throws, and
            ' the Catch leaves the selection as it was without calling player2().
            If ChordsDJList2.Items.Count > 1 Then
                Try
                    ChordsDJList2.SelectedIndex += 1
                    player2()
                    cmplayer2.Visible = True
                    SelectionRunning.Text = ChordsDJList2.SelectedItem
                    indexingNum1.Text = ChordsDJList2.SelectedIndex + 1
                Catch
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Deck 3 version of the forward step; when randomplayers is checked, it stops Timer3 and
    ''' Timer9 before advancing.
    ''' </summary>
    Sub fowardselec3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles fowardselec3.Click
        Try
            If randomplayers.CheckState = CheckState.Checked Then
                Try
                    playselec3.Visible = True
                    Pause3.Visible = False
                    Unpause3.Visible = False
                    Timer3.Stop()
                    Timer9.Stop()
                    ProgressBar3.Value = 0
                    PicQuick3.BackgroundImage = My.Resources.photo
                    cmplayer3.URL = ""
                    If My.Forms.Player3.Visible = True Then
                        My.Forms.Player3.MainUnpause.Visible = False
                        My.Forms.Player3.MainPause.Visible = False
                        My.Forms.Player3.MainPlay.Visible = True
                    End If
                Catch

                End Try
            End If
            If ChordsDJList3.Items.Count > 1 Then
                Try
                    ChordsDJList3.SelectedIndex += 1
                    player3()
                    cmplayer3.Visible = True
                    SelectionRunning.Text = ChordsDJList3.SelectedItem
                    indexingNum1.Text = ChordsDJList3.SelectedIndex + 1
                Catch
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only if attached with AddHandler or called directly. It
    ''' advances ChordsDJList5, loads the new item straight into cmplayer5.URL and sets
    ''' trackPlayer5Notplay to the list's full count without stopping the deck first.
    ''' </summary>
    Sub fowardselec4_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            If ChordsDJList5.Items.Count > 1 Then
                Try
                    ChordsDJList5.SelectedIndex += 1
                    cmplayer5.URL = (ChordsDJList5.SelectedItem)
                    trackPlayer5Notplay.Text = ChordsDJList5.Items.Count
                Catch
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Deck 6 version, wired to fowardselec6.Click; Timer6 and Timer12 are the pair it stops when
    ''' randomplayers is checked.
    ''' </summary>
    Sub fowardselec5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fowardselec6.Click
        Try
            If randomplayers.CheckState = CheckState.Checked Then
                Try
                    playselec6.Visible = True
                    Pause6.Visible = False
                    Unpause6.Visible = False
                    Timer6.Stop()
                    Timer12.Stop()
                    ProgressBar6.Value = 0
                    PicQuick6.BackgroundImage = My.Resources.photo
                    cmplayer6.URL = ""
                    If My.Forms.Player6.Visible = True Then
                        My.Forms.Player6.MainUnpause.Visible = False
                        My.Forms.Player6.MainPause.Visible = False
                        My.Forms.Player6.MainPlay.Visible = True
                    End If
                Catch ex As Exception

                End Try
            End If
            If ChordsDJList6.Items.Count > 1 Then
                Try
                    ChordsDJList6.SelectedIndex += 1
                    player6()
                    cmplayer6.Visible = True
                    SelectionRunning.Text = ChordsDJList6.SelectedItem
                    indexingNum1.Text = ChordsDJList6.SelectedIndex + 1
                Catch
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Deck 7 version, wired to fowardselec7.Click. It stops Timer13 and Timer19, the same pair the
    ''' Timer20 handover starts for deck 7.
    ''' </summary>
    Sub fowardselec6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fowardselec7.Click
        Try
            If randomplayers.CheckState = CheckState.Checked Then
                Try
                    playselec7.Visible = True
                    Pause7.Visible = False
                    Unpause7.Visible = False
                    Timer13.Stop()
                    Timer19.Stop()
                    ProgressBar7.Value = 0
                    PicQuick7.BackgroundImage = My.Resources.photo
                    cmplayer7.URL = ""
                    If My.Forms.Player7.Visible = True Then
                        My.Forms.Player7.MainUnpause.Visible = False
                        My.Forms.Player7.MainPause.Visible = False
                        My.Forms.Player7.MainPlay.Visible = True
                    End If
                Catch ex As Exception

                End Try
            End If
            ' The same edge cases as deck 2 apply: a single-file list never moves, and stepping
            ' past the last file leaves the selection unchanged.
            If ChordsDJList7.Items.Count > 1 Then
                Try
                    ChordsDJList7.SelectedIndex += 1
                    player7()
                    cmplayer7.Visible = True
                    SelectionRunning.Text = ChordsDJList7.SelectedItem
                    indexingNum1.Text = ChordsDJList7.SelectedIndex + 1
                Catch
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub

End Class
