' Turns numeric text codes into actions on the first player, but only when TAPlayerOptInput1 holds
' 1. TactCodePlay3 reads its code from TAtextOptInput3 and TactCodePlay4 reads it from
' TAtextOptInput4. The codes cover play, stop, next, previous, starting two timers, pausing,
' loading files, and copying a status value into mTextInput3 or mTextInput4. Both methods work on
' the same state: cmplayer1, the ChordsDJList1 playlist, TransitionList and the track counters.
' Every action sits in a Try with an empty Catch, so a failing step abandons the rest of that
' action without any message.
Option Compare Text
Imports AxWMPLib
Imports WMPLib
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    Public Sub TactCodePlay3()
        Try
            ' The Text string is compared with the integer 1, so it is converted to a number: "1"
            ' and " 1 " both match. Non-numeric text throws, and the outer Catch then ends the
            ' method with no action.
            If TAPlayerOptInput1.Text = 1 Then
                If TAtextOptInput3.Text = "1" Then
                    Try
                        ' Code "1": the visibility and menu changes below run only if player1()
                        ' returns without throwing.
                        player1()
                        My.Forms.Menu.Unpause.Enabled = True
                        cmplayer1.Visible = True
                        Pause1.Visible = True
                    Catch ex As Exception
                    End Try
                ElseIf TAtextOptInput3.Text = "2" Then
                    Try
                        ' Code "2" stops playback. It halts Timer1 and Timer7, zeroes the progress
                        ' bar, restores the default picture and clears the URL, which unloads the
                        ' current media.
                        playselec1.Visible = True
                        Timer1.Stop()
                        Timer7.Stop()
                        ProgressBar1.Value = 0
                        PicQuick1.BackgroundImage = My.Resources.photo
                        cmplayer1.URL = ""

                    Catch ex As Exception

                    End Try
                ElseIf TAtextOptInput3.Text = "3" Then
                    Try
                        ' Code "3" advances one track, and a list with fewer than two items never
                        ' advances. With nothing selected, -1 + 1 selects the first item. On the
                        ' last item, for example index 2 of 3 items, the assignment throws, the
                        ' inner Catch swallows it, and the current track keeps playing.
                        If ChordsDJList1.Items.Count > 1 Then


                            Try
                                ChordsDJList1.SelectedIndex += 1
                                cmplayer1.settings.volume = CreatePic15.TrackBar1.Value 'Global volume
                                cmplayer1.URL = ChordsDJList1.SelectedItem
                                ' The same file is loaded into CreatePic5's player so both players
                                ' point at the selected track.
                                CreatePic5.cmplayer1.URL = ChordsDJList1.SelectedItem

                                SelectionRunning.Text = ChordsDJList1.SelectedItem
                                ' The index shown is 1-based: SelectedIndex 0 displays "1".
                                indexingNum1.Text = ChordsDJList1.SelectedIndex + 1
                            Catch
                            End Try
                        End If
                    Catch ex As Exception

                    End Try
                ElseIf TAtextOptInput3.Text = "4" Then

                    Try
                        ' On the first track, or with no selection, nothing changes and the
                        ' current track keeps playing.
                        If ChordsDJList1.SelectedIndex < 1 Then Exit Try
                        ' Example: index 2 becomes 1, and indexingNum1 then shows "2". The volume
                        ' is re-read from the shared trackbar, as in the next-track case.
                        ChordsDJList1.SelectedIndex -= 1
                        cmplayer1.settings.volume = CreatePic15.TrackBar1.Value
                        cmplayer1.URL = ChordsDJList1.SelectedItem
                        CreatePic5.cmplayer1.URL = ChordsDJList1.SelectedItem

                        SelectionRunning.Text = ChordsDJList1.SelectedItem
                        indexingNum1.Text = ChordsDJList1.SelectedIndex + 1
                    Catch

                    End Try
                ElseIf TAtextOptInput3.Text = "5" Then

                    Try
                        ' Code "5" only starts Timer25. No other state changes here.
                        Timer25.Start()

                    Catch
                    End Try

                ElseIf TAtextOptInput3.Text = "6" Then
                    Try


                        ' Code "6" only starts Timer33, in the same way as code "5".
                        Timer33.Start()
                    Catch

                    End Try

                ElseIf TAtextOptInput3.Text = "7" Then
                    Try
                        ' Code "7" pauses only when the player is not stopped, and shows Unpause1
                        ' first so the user can resume. When the player is already stopped,
                        ' nothing changes.
                        If (cmplayer1.playState <> WMPPlayState.wmppsStopped) Then


                            Unpause1.Visible = True
                            cmplayer1.Ctlcontrols.pause()


                        End If


                    Catch

                    End Try

                ElseIf TAtextOptInput3.Text = "8" Then
                    Try
                        ' Code "8" appends files chosen in the dialog. TransitionList is cleared
                        ' first so that it holds only this batch. Its count is what the non-empty
                        ' branch adds to the counters.
                        TransitionList.Items.Clear()
                        If ChordsDJList1.Items.Count = 0 Then
                            Try

                                ' Multiselect must be set again before each showing because Reset
                                ' on a cancel restores the dialog's defaults.
                                OpenFileDialog1.Multiselect = True 'You can select only one file, not multiple files if you change this to "False"
                                If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                                    OpenFileDialog1.Reset()
                                    ' Exit Sub leaves the whole method, not just this branch. The
                                    ' playlist and counters stay as they were.
                                    Exit Sub
                                End If
                                For Each files As String In OpenFileDialog1.FileNames
                                    ChordsDJList1.Items.Add(files)

                                Next files
                                ' For an empty playlist, the new total replaces both counters and
                                ' the played count restarts at 0.
                                trackPlayer1Notplay.Text = ChordsDJList1.Items.Count 'Total number of song files
                                trackPlayer1.Text = ChordsDJList1.Items.Count

                                trackPlayer1Played.Text = 0

                                ' FormatNumber with zero decimals groups digits according to the
                                ' regional settings. For example, 1500 items show as "1,500" under
                                ' US settings.
                                TCount.Text = FormatNumber(CStr(ChordsDJList1.Items.Count), 0, vbUseDefault, vbUseDefault, vbUseDefault)

                            Catch

                            End Try
                        Else


                            TransitionList.Items.Clear()
                            Try

                                ' For a non-empty playlist, each file also goes into
                                ' TransitionList so that only this batch is counted below.
                                OpenFileDialog1.Multiselect = True 'You can select only one file, not multiple files if you change this to "False"
                                If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                                    OpenFileDialog1.Reset()
                                    Exit Sub
                                End If
                                For Each files As String In OpenFileDialog1.FileNames
                                    ChordsDJList1.Items.Add(files)

                                    TransitionList.Items.Add(files)
                                Next files

                                TCount.Text = FormatNumber(CStr(ChordsDJList1.Items.Count), 0, vbUseDefault, vbUseDefault, vbUseDefault)
                                ' With a String on the left and an Integer on the right, +
                                ' converts the text to a number and adds: "5" plus 3 files gives
                                ' "8". Non-numeric text throws after the files and TCount are
                                ' already updated, and the Catch leaves those changes in place.
                                trackPlayer1Notplay.Text += (TransitionList.Items.Count) 'Total number of song files
                                trackPlayer1.Text += (TransitionList.Items.Count)

                            Catch ex As Exception

                            End Try
                        End If
                    Catch

                    End Try

                ElseIf TAtextOptInput3.Text = "9" Then
                    Try
                        ' Codes "9" to "16" only copy a status value into mTextInput3. Code "9"
                        ' copies the path of the selected track.
                        mTextInput3.Text = SelectionRunning.Text

                    Catch
                    End Try
                ElseIf TAtextOptInput3.Text = "10" Then
                    Try
                        ' The 1-based position set by codes "3" and "4".
                        mTextInput3.Text = indexingNum1.Text

                    Catch

                    End Try
                ElseIf TAtextOptInput3.Text = "11" Then
                    Try
                        ' Copies songMinleft1 as displayed. No value is computed here.
                        mTextInput3.Text = songMinleft1.Text

                    Catch

                    End Try
                ElseIf TAtextOptInput3.Text = "12" Then
                    Try
                        ' Copies fintimetxt unchanged.
                        mTextInput3.Text = fintimetxt.Text

                    Catch

                    End Try
                ElseIf TAtextOptInput3.Text = "13" Then
                    Try
                        ' Copies STimeLabel unchanged.
                        mTextInput3.Text = STimeLabel.Text

                    Catch

                    End Try
                ElseIf TAtextOptInput3.Text = "14" Then
                    Try
                        ' Copies DaTeLabel unchanged.
                        mTextInput3.Text = DaTeLabel.Text

                    Catch

                    End Try
                ElseIf TAtextOptInput3.Text = "15" Then
                    Try
                        ' Copies the grouped total from TCount, so it can contain separators such
                        ' as "1,500".
                        mTextInput3.Text = TCount.Text

                    Catch

                    End Try
                ElseIf TAtextOptInput3.Text = "16" Then
                    Try
                        ' Copies the form's caption.
                        mTextInput3.Text = Me.Text


                    Catch

                    End Try


                End If
            End If
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Mirrors TactCodePlay3 code for code, but reads TAtextOptInput4 and writes to mTextInput4. A
    ''' change to one method's behaviour must be copied to the other, or the two option inputs will
    ''' act differently.
    ''' </summary>
    Public Sub TactCodePlay4()
        Try
            ' Same numeric conversion as in TactCodePlay3: non-numeric text ends the method
            ' through the outer Catch.
            If TAPlayerOptInput1.Text = 1 Then
                If TAtextOptInput4.Text = "1" Then
                    Try
                        ' Code "1": the player is shown only if player1() does not throw.
                        player1()
                        My.Forms.Menu.Unpause.Enabled = True
                        cmplayer1.Visible = True
                        Pause1.Visible = True
                    Catch ex As Exception
                    End Try
                ElseIf TAtextOptInput4.Text = "2" Then
                    Try
                        ' Code "2" stops both timers, resets the progress display and unloads the
                        ' media by clearing the URL.
                        playselec1.Visible = True
                        Timer1.Stop()
                        Timer7.Stop()
                        ProgressBar1.Value = 0
                        PicQuick1.BackgroundImage = My.Resources.photo
                        cmplayer1.URL = ""

                    Catch ex As Exception

                    End Try
                ElseIf TAtextOptInput4.Text = "3" Then
                    Try
                        ' As in TactCodePlay3, stepping past the last item throws and is
                        ' swallowed, leaving the current track playing.
                        If ChordsDJList1.Items.Count > 1 Then


                            Try
                                ChordsDJList1.SelectedIndex += 1
                                cmplayer1.settings.volume = CreatePic15.TrackBar1.Value 'Global volume
                                cmplayer1.URL = ChordsDJList1.SelectedItem
                                CreatePic5.cmplayer1.URL = ChordsDJList1.SelectedItem

                                SelectionRunning.Text = ChordsDJList1.SelectedItem
                                indexingNum1.Text = ChordsDJList1.SelectedIndex + 1
                            Catch
                            End Try
                        End If
                    Catch ex As Exception

                    End Try
                ElseIf TAtextOptInput4.Text = "4" Then

                    Try
                        ' On the first track, or with no selection, nothing changes.
                        If ChordsDJList1.SelectedIndex < 1 Then Exit Try
                        ' Runs only from index 1 upward, so the index never goes below 0.
                        ChordsDJList1.SelectedIndex -= 1
                        cmplayer1.settings.volume = CreatePic15.TrackBar1.Value
                        cmplayer1.URL = ChordsDJList1.SelectedItem
                        CreatePic5.cmplayer1.URL = ChordsDJList1.SelectedItem

                        SelectionRunning.Text = ChordsDJList1.SelectedItem
                        indexingNum1.Text = ChordsDJList1.SelectedIndex + 1
                    Catch

                    End Try
                ElseIf TAtextOptInput4.Text = "5" Then

                    Try
                        ' Code "5" only starts Timer25.
                        Timer25.Start()

                    Catch
                    End Try

                ElseIf TAtextOptInput4.Text = "6" Then
                    Try


                        ' Code "6" only starts Timer33.
                        Timer33.Start()
                    Catch

                    End Try

                ElseIf TAtextOptInput4.Text = "7" Then
                    Try
                        ' Pausing a stopped player is skipped, so Unpause1 appears only when there
                        ' is something to resume.
                        If (cmplayer1.playState <> WMPPlayState.wmppsStopped) Then


                            Unpause1.Visible = True
                            cmplayer1.Ctlcontrols.pause()


                        End If


                    Catch

                    End Try

                ElseIf TAtextOptInput4.Text = "8" Then
                    Try
                        ' TransitionList holds only the files added by this call.
                        TransitionList.Items.Clear()
                        If ChordsDJList1.Items.Count = 0 Then
                            Try

                                OpenFileDialog1.Multiselect = True 'You can select only one file, not multiple files if you change this to "False"
                                If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                                    OpenFileDialog1.Reset()
                                    ' Cancelling exits TactCodePlay4 entirely. The playlist and
                                    ' counters stay untouched.
                                    Exit Sub
                                End If
                                For Each files As String In OpenFileDialog1.FileNames
                                    ChordsDJList1.Items.Add(files)

                                Next files
                                ' For an empty playlist, the counters are set to the new total and
                                ' the played count restarts at 0.
                                trackPlayer1Notplay.Text = ChordsDJList1.Items.Count 'Total number of song files
                                trackPlayer1.Text = ChordsDJList1.Items.Count

                                trackPlayer1Played.Text = 0

                                TCount.Text = FormatNumber(CStr(ChordsDJList1.Items.Count), 0, vbUseDefault, vbUseDefault, vbUseDefault)

                            Catch

                            End Try
                        Else


                            TransitionList.Items.Clear()
                            Try

                                OpenFileDialog1.Multiselect = True 'You can select only one file, not multiple files if you change this to "False"
                                If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
                                    OpenFileDialog1.Reset()
                                    Exit Sub
                                End If
                                For Each files As String In OpenFileDialog1.FileNames
                                    ' Each file goes into both lists. The TransitionList count is
                                    ' the amount added to the counters.
                                    ChordsDJList1.Items.Add(files)

                                    TransitionList.Items.Add(files)
                                Next files

                                TCount.Text = FormatNumber(CStr(ChordsDJList1.Items.Count), 0, vbUseDefault, vbUseDefault, vbUseDefault)
                                ' Numeric addition onto the existing text, for example "10" plus 2
                                ' files gives "12". Non-numeric text throws after TCount has
                                ' already been updated.
                                trackPlayer1Notplay.Text += (TransitionList.Items.Count) 'Total number of song files
                                trackPlayer1.Text += (TransitionList.Items.Count)

                            Catch ex As Exception

                            End Try
                        End If
                    Catch

                    End Try

                ElseIf TAtextOptInput4.Text = "9" Then
                    Try
                        ' Codes "9" to "16" copy status text into mTextInput4, the same sources as
                        ' in TactCodePlay3.
                        mTextInput4.Text = SelectionRunning.Text

                    Catch
                    End Try
                ElseIf TAtextOptInput4.Text = "10" Then
                    Try
                        mTextInput4.Text = indexingNum1.Text

                    Catch

                    End Try
                ElseIf TAtextOptInput4.Text = "11" Then
                    Try
                        mTextInput4.Text = songMinleft1.Text

                    Catch

                    End Try
                ElseIf TAtextOptInput4.Text = "12" Then
                    Try
                        mTextInput4.Text = fintimetxt.Text

                    Catch

                    End Try
                ElseIf TAtextOptInput4.Text = "13" Then
                    Try
                        mTextInput4.Text = STimeLabel.Text

                    Catch

                    End Try
                ElseIf TAtextOptInput4.Text = "14" Then
                    Try
                        mTextInput4.Text = DaTeLabel.Text

                    Catch

                    End Try
                ElseIf TAtextOptInput4.Text = "15" Then
                    Try
                        ' TCount holds the digit-grouped total, not a plain integer.
                        mTextInput4.Text = TCount.Text

                    Catch

                    End Try
                ElseIf TAtextOptInput4.Text = "16" Then
                    Try
                        ' Copies the form's caption.
                        mTextInput4.Text = Me.Text


                    Catch

                    End Try


                End If
            End If
        Catch

        End Try
    End Sub
End Class
