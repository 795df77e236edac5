' Reads a numeric command code from one of four text boxes (TAtextOptInput5 to TAtextOptInput8)
' and carries it out on the first player, cmplayer1, and its playlist ChordsDJList1. Nothing runs
' unless TAPlayerOptInput1 reads as the number 1. Codes 1 to 8 play, stop, step forward or back,
' start one of two timers, pause, or add files. Codes 9 to 16 copy one status display into the
' answer box paired with the input box (mTextInput5 to mTextInput8). All four methods share the
' same playlist, players, counter labels and TransitionList, so a command from any box changes
' what the others report. Every branch runs inside its own empty Catch, and Option Compare Text
' makes the string tests case-insensitive.
Option Compare Text
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    Sub TactCodePlay5()
        ' Both this outer Try and each inner Try swallow errors without a trace. An exception
        ' stops its branch at the failing line, with the earlier steps already applied.
        Try
            ' Comparing Text with the Integer 1 converts the text to a number, so any text that
            ' converts to 1 enables the commands. Text that is not a number throws
            ' InvalidCastException, which the outer Catch swallows, so the call does nothing.
            If TAPlayerOptInput1.Text = 1 Then
                ' This groups as (Text = "1") = True, so it is an exact string match. Unlike the
                ' numeric gate above, "01" matches no code. An unknown code falls through every
                ' branch and does nothing.
                If TAtextOptInput5.Text = "1" = True Then
                    Try
                        ' Code 1 plays. The four steps share one Try, so if player1 throws, the
                        ' menu's Unpause item stays as it was and neither the player nor Pause1 is
                        ' made visible.
                        player1()
                        My.Forms.Menu.Unpause.Enabled = True
                        cmplayer1.Visible = True
                        Pause1.Visible = True
                    Catch
                    End Try
                ElseIf TAtextOptInput5.Text = "2" = True Then
                    Try
                        ' Code 2 stops: it halts both timers, resets the progress bar and picture,
                        ' and clears the player's URL, which closes the loaded media. If
                        ' ProgressBar1.Minimum is above 0, setting Value to 0 throws and the image
                        ' and URL are left unchanged.
                        playselec1.Visible = True
                        Timer1.Stop()
                        Timer7.Stop()
                        ProgressBar1.Value = 0
                        PicQuick1.BackgroundImage = My.Resources.photo
                        cmplayer1.URL = ""
                    Catch
                    End Try
                ElseIf TAtextOptInput5.Text = "3" = True Then
                    Try
                        ' Code 3 advances only when the playlist has at least two entries; with
                        ' one entry or none, nothing happens.
                        If ChordsDJList1.Items.Count > 1 Then
                            Try
                                ' Adding 1 also covers the no-selection case: -1 becomes 0 and the
                                ' first entry plays. On the last entry the new index equals
                                ' Items.Count (3 in a three-item list), which throws
                                ' ArgumentOutOfRangeException. The inner Catch swallows it, so
                                ' selection, players and labels stay on the last track.
                                ChordsDJList1.SelectedIndex = +1 + ChordsDJList1.SelectedIndex
                                ' The volume is applied before the URL so the new track starts at
                                ' the level of the trackbar on the CreatePic15 form.
                                cmplayer1.settings.volume = CreatePic15.TrackBar1.Value
                                ' SelectedItem is an Object and is converted to the URL string
                                ' implicitly; assigning the URL is what loads the new track.
                                cmplayer1.URL = ChordsDJList1.SelectedItem
                                ' The player on CreatePic5 gets the same path, which keeps both
                                ' players on the same track.
                                CreatePic5.cmplayer1.URL = ChordsDJList1.SelectedItem
                                SelectionRunning.Text = ChordsDJList1.SelectedItem
                                ' SelectedIndex is zero-based, so the label shows a one-based
                                ' position: index 2 shows "3".
                                indexingNum1.Text = ChordsDJList1.SelectedIndex + 1
                            Catch
                            End Try

                        End If

                    Catch ex As Exception

                    End Try
                ElseIf TAtextOptInput5.Text = "4" = True Then
                    Try
                        ' On the first track, or with no selection, nothing changes and the
                        ' current track keeps playing.
                        If ChordsDJList1.SelectedIndex < 1 Then Exit Try
                        ' After the guard the index is at least 1, which also implies at least two
                        ' entries, so stepping back never goes below 0. For example, index 2
                        ' becomes 1 and indexingNum1 shows "2".
                        ChordsDJList1.SelectedIndex = -1 + ChordsDJList1.SelectedIndex
                        cmplayer1.settings.volume = CreatePic15.TrackBar1.Value
                        cmplayer1.URL = ChordsDJList1.SelectedItem
                        CreatePic5.cmplayer1.URL = ChordsDJList1.SelectedItem
                        SelectionRunning.Text = ChordsDJList1.SelectedItem
                        indexingNum1.Text = ChordsDJList1.SelectedIndex + 1
                    Catch
                    End Try
                ElseIf TAtextOptInput5.Text = "5" = True Then
                    Try
                        ' Codes 5 and 6 only start Timer25 or Timer33; starting a timer that is
                        ' already running leaves it running.
                        Timer25.Start()
                    Catch
                    End Try
                ElseIf TAtextOptInput5.Text = "6" = True Then
                    Try
                        Timer33.Start()
                    Catch
                    End Try
                ElseIf TAtextOptInput5.Text = "7" = True Then
                    Try
                        ' Code 7 acts only when the player is not stopped: the empty Then branch
                        ' makes it do nothing on a stopped player. A playing or already paused
                        ' player is paused and Unpause1 is shown.
                        If cmplayer1.playState = WMPLib.WMPPlayState.wmppsStopped Then

                        Else
                            Unpause1.Visible = True
                            cmplayer1.Ctlcontrols.pause()

                        End If
                    Catch
                    End Try
                ElseIf TAtextOptInput5.Text = "8" = True Then
                    Try
                        ' TransitionList is emptied first, so after the loop it holds only the
                        ' files chosen in this call and its Count is the size of this batch.
                        TransitionList.Items.Clear()
                        ' An empty playlist gets fresh counters; a non-empty one keeps its
                        ' counters and adds the batch to them.
                        If ChordsDJList1.Items.Count = 0 Then
                            Try
                                ' Multiselect is set on every call because Reset, run on cancel,
                                ' returns the dialog to its defaults, which turns multiple
                                ' selection off.
                                OpenFileDialog1.Multiselect = True

                                ' Exit Sub leaves the whole method from inside the nested Try
                                ' blocks, so a cancelled dialog changes no list or counter.
                                If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                                    OpenFileDialog1.Reset()
                                    Exit Sub
                                End If
                                ' Paths are appended in the order the dialog returns them, with no
                                ' duplicate check, so a file already listed gets a second entry
                                ' and is counted again.
                                For Each mylist As String In OpenFileDialog1.FileNames
                                    ChordsDJList1.Items.Add(mylist)
                                Next mylist
                                ' On a fresh list every track is unplayed, so the unplayed and
                                ' total labels both get the new count and the played label is
                                ' reset. The Integer is converted to text on assignment.
                                trackPlayer1Notplay.Text = ChordsDJList1.Items.Count
                                trackPlayer1.Text = ChordsDJList1.Items.Count
                                trackPlayer1Played.Text = 0
                                ' FormatNumber with 0 decimal places groups digits by the regional
                                ' settings, so 1500 files show as "1,500" under an English (United
                                ' States) culture.
                                TCount.Text = FormatNumber(ChordsDJList1.Items.Count, 0)
                            Catch ex As Exception
                            End Try
                        Else
                            TransitionList.Items.Clear()

                            Try
                                OpenFileDialog1.Multiselect = True

                                If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                                    OpenFileDialog1.Reset()
                                    Exit Sub
                                End If
                                For Each mylist As String In OpenFileDialog1.FileNames
                                    ChordsDJList1.Items.Add(mylist)

                                    ' Each path also goes into TransitionList, whose Count then
                                    ' gives the number of files just added for the counter update
                                    ' below.
                                    TransitionList.Items.Add(mylist)
                                Next mylist
                                ' TCount reflects the whole playlist, not only the new batch.
                                TCount.Text = FormatNumber(ChordsDJList1.Items.Count, 0)
                                ' With one String and one Integer operand, + adds numerically
                                ' rather than joining text: "4" + 3 gives 7, not "43". Non-numeric
                                ' label text throws InvalidCastException, which is swallowed after
                                ' TCount is already updated. trackPlayer1Played is not touched on
                                ' this path.
                                trackPlayer1Notplay.Text = (trackPlayer1Notplay.Text + TransitionList.Items.Count)
                                trackPlayer1.Text = (trackPlayer1.Text + TransitionList.Items.Count)
                            Catch ex As Exception

                            End Try
                        End If

                    Catch
                    End Try
                ElseIf TAtextOptInput5.Text = "9" = True Then
                    Try
                        ' Codes 9 to 16 only read: each copies one display's current text into
                        ' mTextInput5 and leaves playback alone. Code 9 copies the path that the
                        ' step commands write to SelectionRunning.
                        mTextInput5.Text = SelectionRunning.Text
                    Catch
                    End Try
                ElseIf TAtextOptInput5.Text = "10" = True Then
                    Try
                        ' Code 10 copies the one-based position written by codes 3 and 4.
                        mTextInput5.Text = indexingNum1.Text
                    Catch
                    End Try
                ElseIf TAtextOptInput5.Text = "11" = True Then
                    Try
                        ' Code 11 copies songMinleft1 as it stands; nothing is recomputed here, so
                        ' the copy is only as current as the last update of that label.
                        mTextInput5.Text = songMinleft1.Text
                    Catch
                    End Try
                ElseIf TAtextOptInput5.Text = "12" = True Then
                    Try
                        mTextInput5.Text = fintimetxt.Text
                    Catch
                    End Try
                ElseIf TAtextOptInput5.Text = "13" = True Then
                    Try
                        mTextInput5.Text = STimeLabel.Text
                    Catch
                    End Try
                ElseIf TAtextOptInput5.Text = "14" = True Then
                    Try
                        mTextInput5.Text = DaTeLabel.Text
                    Catch
                    End Try
                ElseIf TAtextOptInput5.Text = "15" = True Then
                    Try
                        ' Code 15 copies TCount, which code 8 writes with digit grouping, so the
                        ' copy may contain a group separator rather than a bare number.
                        mTextInput5.Text = TCount.Text
                    Catch
                    End Try
                ElseIf TAtextOptInput5.Text = "16" = True Then
                    Try
                        ' Code 16 copies the form's own caption.
                        mTextInput5.Text = Me.Text
                    Catch
                    End Try
                End If


            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same dispatch as TactCodePlay5, but the code is read from TAtextOptInput6 and codes 9 to 16
    ''' answer into mTextInput6. A change to one command has to be made in all four methods to keep
    ''' them alike.
    ''' </summary>
    Sub TactCodePlay6()
        Try
            ' All four methods check the same TAPlayerOptInput1 box, so one value enables or
            ' disables every input box at once.
            If TAPlayerOptInput1.Text = 1 Then

                If TAtextOptInput6.Text = "1" = True Then
                    Try
                        ' As with code 1 in TactCodePlay5, a failure in player1 skips the menu and
                        ' visibility updates that follow it.
                        player1()
                        My.Forms.Menu.Unpause.Enabled = True
                        cmplayer1.Visible = True
                        Pause1.Visible = True
                    Catch
                    End Try
                ElseIf TAtextOptInput6.Text = "2" = True Then
                    Try
                        playselec1.Visible = True
                        Timer1.Stop()
                        Timer7.Stop()
                        ProgressBar1.Value = 0
                        PicQuick1.BackgroundImage = My.Resources.photo
                        ' Clearing the URL comes last, so the player is emptied only after the
                        ' timers, progress bar and picture have been reset without error.
                        cmplayer1.URL = ""
                    Catch
                    End Try
                ElseIf TAtextOptInput6.Text = "3" = True Then

                    Try

                        ' With a single entry, code 3 does nothing; step-forward needs two or more
                        ' entries.
                        If ChordsDJList1.Items.Count > 1 Then
                            Try
                                ' With five entries and index 2 selected, the index becomes 3, the
                                ' fourth path loads into both players, and indexingNum1 shows "4".
                                ChordsDJList1.SelectedIndex = +1 + ChordsDJList1.SelectedIndex
                                cmplayer1.settings.volume = CreatePic15.TrackBar1.Value
                                cmplayer1.URL = ChordsDJList1.SelectedItem
                                CreatePic5.cmplayer1.URL = ChordsDJList1.SelectedItem
                                SelectionRunning.Text = ChordsDJList1.SelectedItem
                                indexingNum1.Text = ChordsDJList1.SelectedIndex + 1

                            Catch
                            End Try
                        End If

                    Catch ex As Exception

                    End Try

                ElseIf TAtextOptInput6.Text = "4" = True Then
                    Try
                        ' On the first track, or with no selection, nothing changes.
                        If ChordsDJList1.SelectedIndex < 1 Then Exit Try
                        ' Decrementing is safe here only because of the guard above: index 1
                        ' becomes 0 and the label shows "1".
                        ChordsDJList1.SelectedIndex = -1 + ChordsDJList1.SelectedIndex
                        cmplayer1.settings.volume = CreatePic15.TrackBar1.Value
                        cmplayer1.URL = ChordsDJList1.SelectedItem
                        CreatePic5.cmplayer1.URL = ChordsDJList1.SelectedItem
                        SelectionRunning.Text = ChordsDJList1.SelectedItem
                        indexingNum1.Text = ChordsDJList1.SelectedIndex + 1
                    Catch
                    End Try
                ElseIf TAtextOptInput6.Text = "5" = True Then
                    Try
                        Timer25.Start()
                    Catch
                    End Try
                ElseIf TAtextOptInput6.Text = "6" = True Then
                    Try
                        Timer33.Start()
                    Catch
                    End Try
                ElseIf TAtextOptInput6.Text = "7" = True Then
                    Try
                        ' A paused player is not stopped, so repeating code 7 pauses it again and
                        ' shows Unpause1 again; only a stopped player is ignored.
                        If cmplayer1.playState = WMPLib.WMPPlayState.wmppsStopped Then

                        Else
                            Unpause1.Visible = True
                            cmplayer1.Ctlcontrols.pause()

                        End If
                    Catch
                    End Try
                ElseIf TAtextOptInput6.Text = "8" = True Then

                    Try
                        TransitionList.Items.Clear()
                        If ChordsDJList1.Items.Count = 0 Then
                            Try
                                OpenFileDialog1.Multiselect = True

                                ' On cancel, Reset clears the dialog's settings, including
                                ' Multiselect, and Exit Sub skips every counter update below.
                                If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                                    OpenFileDialog1.Reset()
                                    Exit Sub
                                End If
                                For Each mylist As String In OpenFileDialog1.FileNames
                                    ChordsDJList1.Items.Add(mylist)
                                Next mylist
                                ' Totals start from the playlist count because the list was empty
                                ' before this batch; played restarts at 0.
                                trackPlayer1Notplay.Text = ChordsDJList1.Items.Count
                                trackPlayer1.Text = ChordsDJList1.Items.Count
                                trackPlayer1Played.Text = 0
                                TCount.Text = FormatNumber(ChordsDJList1.Items.Count, 0)
                            Catch ex As Exception
                            End Try
                        Else
                            TransitionList.Items.Clear()

                            Try
                                OpenFileDialog1.Multiselect = True

                                If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                                    OpenFileDialog1.Reset()
                                    Exit Sub
                                End If
                                For Each mylist As String In OpenFileDialog1.FileNames
                                    ChordsDJList1.Items.Add(mylist)

                                    ' The playlist keeps growing, while TransitionList was cleared
                                    ' at the start of this branch and now mirrors only this batch.
                                    TransitionList.Items.Add(mylist)
                                Next mylist
                                TCount.Text = FormatNumber(ChordsDJList1.Items.Count, 0)
                                ' Numeric addition of label text and batch size: a label reading
                                ' "10" with 2 new files becomes 12. Text that will not convert
                                ' stops here without an error being shown.
                                trackPlayer1Notplay.Text = (trackPlayer1Notplay.Text + TransitionList.Items.Count)
                                trackPlayer1.Text = (trackPlayer1.Text + TransitionList.Items.Count)
                            Catch ex As Exception

                            End Try
                        End If

                    Catch
                    End Try

                ElseIf TAtextOptInput6.Text = "9" = True Then
                    Try
                        ' Code 9 copies the path held in SelectionRunning into mTextInput6 without
                        ' touching the player.
                        mTextInput6.Text = SelectionRunning.Text
                    Catch
                    End Try
                ElseIf TAtextOptInput6.Text = "10" = True Then
                    Try
                        mTextInput6.Text = indexingNum1.Text
                    Catch
                    End Try
                ElseIf TAtextOptInput6.Text = "11" = True Then
                    Try
                        mTextInput6.Text = songMinleft1.Text
                    Catch
                    End Try
                ElseIf TAtextOptInput6.Text = "12" = True Then
                    Try
                        mTextInput6.Text = fintimetxt.Text
                    Catch
                    End Try
                ElseIf TAtextOptInput6.Text = "13" = True Then
                    Try
                        mTextInput6.Text = STimeLabel.Text
                    Catch
                    End Try
                ElseIf TAtextOptInput6.Text = "14" = True Then
                    Try
                        mTextInput6.Text = DaTeLabel.Text
                    Catch
                    End Try
                ElseIf TAtextOptInput6.Text = "15" = True Then
                    Try
                        ' Code 15 copies TCount, formatted as code 8 wrote it.
                        mTextInput6.Text = TCount.Text
                    Catch
                    End Try
                ElseIf TAtextOptInput6.Text = "16" = True Then
                    Try
                        ' Code 16 answers with the form's caption.
                        mTextInput6.Text = Me.Text
                    Catch
                    End Try

                End If


            End If
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' The same command set as TactCodePlay5 and TactCodePlay6, read from TAtextOptInput7 and
    ''' answered into mTextInput7.
    ''' </summary>
    Sub TactCodePlay7()
        Try
            ' Only the code box and the answer box differ from the two methods above; the gate is
            ' the same.
            If TAPlayerOptInput1.Text = 1 Then
                If TAtextOptInput7.Text = "1" = True Then
                    Try
                        player1()
                        My.Forms.Menu.Unpause.Enabled = True
                        cmplayer1.Visible = True
                        Pause1.Visible = True
                    Catch
                    End Try
                ElseIf TAtextOptInput7.Text = "2" = True Then
                    Try
                        playselec1.Visible = True
                        Timer1.Stop()
                        Timer7.Stop()
                        ProgressBar1.Value = 0
                        PicQuick1.BackgroundImage = My.Resources.photo
                        cmplayer1.URL = ""
                    Catch
                    End Try
                ElseIf TAtextOptInput7.Text = "3" = True Then
                    Try
                        If ChordsDJList1.Items.Count > 1 Then
                            Try
                                ' Stepping past the last entry throws inside this inner Try, so
                                ' the selection and both players stay where they were.
                                ChordsDJList1.SelectedIndex = +1 + ChordsDJList1.SelectedIndex
                                cmplayer1.settings.volume = CreatePic15.TrackBar1.Value
                                cmplayer1.URL = ChordsDJList1.SelectedItem
                                CreatePic5.cmplayer1.URL = ChordsDJList1.SelectedItem
                                SelectionRunning.Text = ChordsDJList1.SelectedItem
                                indexingNum1.Text = ChordsDJList1.SelectedIndex + 1
                            Catch
                            End Try
                        End If
                    Catch ex As Exception
                    End Try
                ElseIf TAtextOptInput7.Text = "4" = True Then
                    Try
                        ' Index 0 or -1 (no selection) leaves the playlist and the player
                        ' unchanged.
                        If ChordsDJList1.SelectedIndex < 1 Then Exit Try
                        ChordsDJList1.SelectedIndex = -1 + ChordsDJList1.SelectedIndex
                        cmplayer1.settings.volume = CreatePic15.TrackBar1.Value
                        cmplayer1.URL = ChordsDJList1.SelectedItem
                        CreatePic5.cmplayer1.URL = ChordsDJList1.SelectedItem
                        SelectionRunning.Text = ChordsDJList1.SelectedItem
                        indexingNum1.Text = ChordsDJList1.SelectedIndex + 1
                    Catch
                    End Try
                ElseIf TAtextOptInput7.Text = "5" = True Then
                    Try
                        Timer25.Start()
                    Catch
                    End Try
                ElseIf TAtextOptInput7.Text = "6" = True Then
                    Try
                        Timer33.Start()
                    Catch
                    End Try
                ElseIf TAtextOptInput7.Text = "7" = True Then
                    Try
                        ' Only a player that is not stopped is paused.
                        If cmplayer1.playState = WMPLib.WMPPlayState.wmppsStopped Then
                        Else
                            Unpause1.Visible = True
                            cmplayer1.Ctlcontrols.pause()
                        End If
                    Catch
                    End Try
                ElseIf TAtextOptInput7.Text = "8" = True Then
                    Try
                        TransitionList.Items.Clear()
                        If ChordsDJList1.Items.Count = 0 Then
                            Try
                                OpenFileDialog1.Multiselect = True
                                ' Cancelling ends the method before any list or counter is
                                ' touched.
                                If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                                    OpenFileDialog1.Reset()
                                    Exit Sub
                                End If
                                For Each mylist As String In OpenFileDialog1.FileNames
                                    ChordsDJList1.Items.Add(mylist)
                                Next mylist
                                trackPlayer1Notplay.Text = ChordsDJList1.Items.Count
                                trackPlayer1.Text = ChordsDJList1.Items.Count
                                trackPlayer1Played.Text = 0
                                TCount.Text = FormatNumber(ChordsDJList1.Items.Count, 0)
                            Catch ex As Exception
                            End Try
                        Else
                            TransitionList.Items.Clear()
                            Try
                                OpenFileDialog1.Multiselect = True
                                If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                                    OpenFileDialog1.Reset()
                                    Exit Sub
                                End If
                                For Each mylist As String In OpenFileDialog1.FileNames
                                    ChordsDJList1.Items.Add(mylist)
                                    TransitionList.Items.Add(mylist)
                                Next mylist
                                TCount.Text = FormatNumber(ChordsDJList1.Items.Count, 0)
                                ' Both counters are increased by the batch size, converting the
                                ' label text to a number first.
                                trackPlayer1Notplay.Text = (trackPlayer1Notplay.Text + TransitionList.Items.Count)
                                trackPlayer1.Text = (trackPlayer1.Text + TransitionList.Items.Count)
                            Catch ex As Exception
                            End Try
                        End If
                    Catch
                    End Try
                ElseIf TAtextOptInput7.Text = "9" = True Then
                    Try
                        ' Codes 9 to 16 answer into mTextInput7 and do not change playback.
                        mTextInput7.Text = SelectionRunning.Text
                    Catch
                    End Try
                ElseIf TAtextOptInput7.Text = "10" = True Then
                    Try
                        mTextInput7.Text = indexingNum1.Text
                    Catch
                    End Try
                ElseIf TAtextOptInput7.Text = "11" = True Then
                    Try
                        mTextInput7.Text = songMinleft1.Text
                    Catch
                    End Try
                ElseIf TAtextOptInput7.Text = "12" = True Then
                    Try
                        mTextInput7.Text = fintimetxt.Text
                    Catch
                    End Try
                ElseIf TAtextOptInput7.Text = "13" = True Then
                    Try
                        mTextInput7.Text = STimeLabel.Text
                    Catch
                    End Try
                ElseIf TAtextOptInput7.Text = "14" = True Then
                    Try
                        mTextInput7.Text = DaTeLabel.Text
                    Catch
                    End Try
                ElseIf TAtextOptInput7.Text = "15" = True Then
                    Try
                        ' The total may include a group separator, as FormatNumber writes it in
                        ' code 8.
                        mTextInput7.Text = TCount.Text
                    Catch
                    End Try
                ElseIf TAtextOptInput7.Text = "16" = True Then
                    Try
                        mTextInput7.Text = Me.Text
                    Catch
                    End Try
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The same command set again, read from TAtextOptInput8 and answered into mTextInput8.
    ''' </summary>
    Sub TactCodePlay8()
        Try
            ' Same command set as TactCodePlay5; an unknown code, or a gate that does not read as
            ' 1, does nothing.
            If TAPlayerOptInput1.Text = 1 Then
                If TAtextOptInput8.Text = "1" = True Then
                    Try
                        player1()
                        My.Forms.Menu.Unpause.Enabled = True
                        cmplayer1.Visible = True
                        Pause1.Visible = True
                    Catch
                    End Try
                ElseIf TAtextOptInput8.Text = "2" = True Then
                    Try
                        playselec1.Visible = True
                        Timer1.Stop()
                        Timer7.Stop()
                        ProgressBar1.Value = 0
                        PicQuick1.BackgroundImage = My.Resources.photo
                        cmplayer1.URL = ""
                    Catch
                    End Try
                ElseIf TAtextOptInput8.Text = "3" = True Then
                    Try
                        If ChordsDJList1.Items.Count > 1 Then
                            Try
                                ' No selection (-1) becomes 0, so this command also starts the
                                ' first entry.
                                ChordsDJList1.SelectedIndex = +1 + ChordsDJList1.SelectedIndex
                                cmplayer1.settings.volume = CreatePic15.TrackBar1.Value
                                cmplayer1.URL = ChordsDJList1.SelectedItem
                                CreatePic5.cmplayer1.URL = ChordsDJList1.SelectedItem
                                SelectionRunning.Text = ChordsDJList1.SelectedItem
                                indexingNum1.Text = ChordsDJList1.SelectedIndex + 1
                            Catch
                            End Try
                        End If
                    Catch ex As Exception
                    End Try
                ElseIf TAtextOptInput8.Text = "4" = True Then
                    Try
                        ' The guard stops the step back at the first entry.
                        If ChordsDJList1.SelectedIndex < 1 Then Exit Try
                        ChordsDJList1.SelectedIndex = -1 + ChordsDJList1.SelectedIndex
                        cmplayer1.settings.volume = CreatePic15.TrackBar1.Value
                        cmplayer1.URL = ChordsDJList1.SelectedItem
                        CreatePic5.cmplayer1.URL = ChordsDJList1.SelectedItem
                        SelectionRunning.Text = ChordsDJList1.SelectedItem
                        indexingNum1.Text = ChordsDJList1.SelectedIndex + 1
                    Catch
                    End Try
                ElseIf TAtextOptInput8.Text = "5" = True Then
                    Try
                        Timer25.Start()
                    Catch
                    End Try
                ElseIf TAtextOptInput8.Text = "6" = True Then
                    Try
                        Timer33.Start()
                    Catch
                    End Try
                ElseIf TAtextOptInput8.Text = "7" = True Then
                    Try
                        ' The empty Then branch ignores the request when the player is stopped.
                        If cmplayer1.playState = WMPLib.WMPPlayState.wmppsStopped Then
                        Else
                            Unpause1.Visible = True
                            cmplayer1.Ctlcontrols.pause()
                        End If
                    Catch
                    End Try
                ElseIf TAtextOptInput8.Text = "8" = True Then
                    Try
                        TransitionList.Items.Clear()
                        If ChordsDJList1.Items.Count = 0 Then
                            Try
                                OpenFileDialog1.Multiselect = True
                                ' Multiselect was set just above, because the Reset done on cancel
                                ' clears it.
                                If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                                    OpenFileDialog1.Reset()
                                    Exit Sub
                                End If
                                For Each mylist As String In OpenFileDialog1.FileNames
                                    ChordsDJList1.Items.Add(mylist)
                                Next mylist
                                trackPlayer1Notplay.Text = ChordsDJList1.Items.Count
                                trackPlayer1.Text = ChordsDJList1.Items.Count
                                trackPlayer1Played.Text = 0
                                TCount.Text = FormatNumber(ChordsDJList1.Items.Count, 0)
                            Catch ex As Exception
                            End Try
                        Else
                            TransitionList.Items.Clear()
                            Try
                                OpenFileDialog1.Multiselect = True
                                If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                                    OpenFileDialog1.Reset()
                                    Exit Sub
                                End If
                                For Each mylist As String In OpenFileDialog1.FileNames
                                    ChordsDJList1.Items.Add(mylist)
                                    TransitionList.Items.Add(mylist)
                                Next mylist
                                TCount.Text = FormatNumber(ChordsDJList1.Items.Count, 0)
                                ' Unplayed and total grow by the number of files added; the played
                                ' count keeps its value.
                                trackPlayer1Notplay.Text = (trackPlayer1Notplay.Text + TransitionList.Items.Count)
                                trackPlayer1.Text = (trackPlayer1.Text + TransitionList.Items.Count)
                            Catch ex As Exception
                            End Try
                        End If
                    Catch
                    End Try
                ElseIf TAtextOptInput8.Text = "9" = True Then
                    Try
                        ' Codes 9 to 16 copy displays into mTextInput8.
                        mTextInput8.Text = SelectionRunning.Text
                    Catch
                    End Try
                ElseIf TAtextOptInput8.Text = "10" = True Then
                    Try
                        mTextInput8.Text = indexingNum1.Text
                    Catch
                    End Try
                ElseIf TAtextOptInput8.Text = "11" = True Then
                    Try
                        mTextInput8.Text = songMinleft1.Text
                    Catch
                    End Try
                ElseIf TAtextOptInput8.Text = "12" = True Then
                    Try
                        mTextInput8.Text = fintimetxt.Text
                    Catch
                    End Try
                ElseIf TAtextOptInput8.Text = "13" = True Then
                    Try
                        mTextInput8.Text = STimeLabel.Text
                    Catch
                    End Try
                ElseIf TAtextOptInput8.Text = "14" = True Then
                    Try
                        mTextInput8.Text = DaTeLabel.Text
                    Catch
                    End Try
                ElseIf TAtextOptInput8.Text = "15" = True Then
                    Try
                        ' TCount is copied as displayed, grouping separators included.
                        mTextInput8.Text = TCount.Text
                    Catch
                    End Try
                ElseIf TAtextOptInput8.Text = "16" = True Then
                    Try
                        ' The answer is the form's caption at the moment of the call.
                        mTextInput8.Text = Me.Text
                    Catch
                    End Try
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
End Class
