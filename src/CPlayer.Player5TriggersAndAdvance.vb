' Polls player 5 on each Timer5 tick, first checking user-armed triggers and then moving its
' playlist on once playback has stopped. Four separate Try blocks run in order, each with a Catch
' that absorbs failures, so an error in one block still lets the later blocks run. The photo, song
' and index triggers compare the current photo, the song text or the 1-based position in
' ChordsDJList5 with a saved target. On a match they call a search routine, then either re-arm or
' clear a fixed set of option checkboxes. The last block reads cmplayer5.playState and, once
' stopped, replays, jumps, advances or hands off; running past the end of the list lands in its
' Catch. Option Compare Text makes every string = and > here a case-insensitive text comparison.
Option Compare Text
Imports AxWMPLib
Imports WMPLib
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' All state between ticks lives in form controls and settings: checkbox states,
    ''' ChordsDJList5's selection and label texts such as TCount5. The trigger blocks run before the
    ''' advance block, so they see the item that was selected when the tick began. A new selection
    ''' made at the end of this tick is only checked on the next tick.
    ''' </summary>
    Public Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        Try

            ' Runs on every tick while the Player5 form is shown, and again after each branch
            ' below that starts playback.
            If My.Forms.Player5.Visible = True Then matchPlayersIcons()

            ' Both photo slots read the same source, chosen by the PlayerFS checkboxes, and differ
            ' only in their activate box and saved target.
            If PhotoFunctionsCheckBox.CheckState = CheckState.Checked Then
                If PchkActivatebox1.CheckState = CheckState.Checked Then
                    ' Each checked PlayerFS box overwrites the text, so when several are checked
                    ' the highest-numbered one wins: with PlayerFS2 and PlayerFS5 both checked,
                    ' the text comes from PictureListBox13. With none checked, the text keeps its
                    ' value from earlier ticks.
                    If PlayerFS1.CheckState = CheckState.Checked Then CurrentFotoDisplaying.Text = PictureListBox9.SelectedItem
                    If PlayerFS2.CheckState = CheckState.Checked Then CurrentFotoDisplaying.Text = PictureListBox10.SelectedItem
                    If PlayerFS3.CheckState = CheckState.Checked Then CurrentFotoDisplaying.Text = PictureListBox11.SelectedItem
                    If PlayerFS4.CheckState = CheckState.Checked Then CurrentFotoDisplaying.Text = PictureListBox12.SelectedItem
                    If PlayerFS5.CheckState = CheckState.Checked Then CurrentFotoDisplaying.Text = PictureListBox13.SelectedItem
                    If PlayerFS6.CheckState = CheckState.Checked Then CurrentFotoDisplaying.Text = PictureListBox14.SelectedItem
                    If PlayerFS7.CheckState = CheckState.Checked Then CurrentFotoDisplaying.Text = PictureListBox15.SelectedItem
                    If PlayerFS8.CheckState = CheckState.Checked Then CurrentFotoDisplaying.Text = PictureListBox16.SelectedItem
                    ' Under Option Compare Text, a saved target that differs only in letter case
                    ' still matches.
                    If CurrentFotoDisplaying.Text = PictureTransitSaver.Text Then
                        fotosearching1()
                        ' Unchecking disarms the slot so fotosearching1 runs once per match. With
                        ' AutomaticSProgRepeat on, the slot is re-checked at once, so
                        ' fotosearching1 runs again on every following tick for as long as the
                        ' same photo stays current.
                        PchkActivatebox1.CheckState = CheckState.Unchecked
                        If AutomaticSProgRepeat.CheckState = CheckState.Checked Then
                            PchkActivatebox1.CheckState = CheckState.Checked
                            emailOption.CheckState = CheckState.Unchecked
                        Else
                            ' Without repeat, the same sixteen option checkboxes are cleared here
                            ' as in every other trigger block, leaving them unchecked for later
                            ' ticks.
                            PlayAllPlayrsSimult.CheckState = CheckState.Unchecked
                            ShutDownOpt.CheckState = CheckState.Unchecked
                            RestartOpt.CheckState = CheckState.Unchecked
                            emailOption.CheckState = CheckState.Unchecked
                            stoplyerOption.CheckState = CheckState.Unchecked
                            startplyerOption.CheckState = CheckState.Unchecked
                            remindmeOpt.CheckState = CheckState.Unchecked
                            LowerPlayersAccessOpt1.CheckState = CheckState.Unchecked
                            RaiserPlayersAccessOpt1.CheckState = CheckState.Unchecked
                            GoWbpageOption.CheckState = CheckState.Unchecked
                            PictureAccessOpt.CheckState = CheckState.Unchecked
                            CompterApplicOpt.CheckState = CheckState.Unchecked
                            SoundFindCheckBox.CheckState = CheckState.Unchecked
                            mousefunctChk.CheckState = CheckState.Unchecked
                            AutoCollActvChk.CheckState = CheckState.Unchecked
                            AutoColDesActChk.CheckState = CheckState.Unchecked
                        End If
                    End If
                    ' This sits outside the match test, so with AutomaticSProgRepeat on it runs on
                    ' every tick: the slot stays armed and emailOption is forced off even when
                    ' nothing matched.
                    If AutomaticSProgRepeat.CheckState = CheckState.Checked Then
                        emailOption.CheckState = CheckState.Unchecked
                        PchkActivatebox1.CheckState = CheckState.Checked
                    End If
                End If


                ' Second photo slot, with its own target PictureTransitSaver2 but the same repeat
                ' checkbox. If both saved targets equal the current photo, fotosearching1 runs
                ' twice on one tick.
                If PchkActivatebox2.CheckState = CheckState.Checked Then
                    If PlayerFS1.CheckState = CheckState.Checked Then CurrentFotoDisplaying.Text = PictureListBox9.SelectedItem
                    If PlayerFS2.CheckState = CheckState.Checked Then CurrentFotoDisplaying.Text = PictureListBox10.SelectedItem
                    If PlayerFS3.CheckState = CheckState.Checked Then CurrentFotoDisplaying.Text = PictureListBox11.SelectedItem
                    If PlayerFS4.CheckState = CheckState.Checked Then CurrentFotoDisplaying.Text = PictureListBox12.SelectedItem
                    If PlayerFS5.CheckState = CheckState.Checked Then CurrentFotoDisplaying.Text = PictureListBox13.SelectedItem
                    If PlayerFS6.CheckState = CheckState.Checked Then CurrentFotoDisplaying.Text = PictureListBox14.SelectedItem
                    If PlayerFS7.CheckState = CheckState.Checked Then CurrentFotoDisplaying.Text = PictureListBox15.SelectedItem
                    If PlayerFS8.CheckState = CheckState.Checked Then CurrentFotoDisplaying.Text = PictureListBox16.SelectedItem
                    If CurrentFotoDisplaying.Text = PictureTransitSaver2.Text Then
                        fotosearching1()
                        PchkActivatebox2.CheckState = CheckState.Unchecked
                        If AutomaticSProgRepeat.CheckState = CheckState.Checked Then
                            PchkActivatebox2.CheckState = CheckState.Checked
                            emailOption.CheckState = CheckState.Unchecked
                        Else
                            PlayAllPlayrsSimult.CheckState = CheckState.Unchecked
                            ShutDownOpt.CheckState = CheckState.Unchecked
                            RestartOpt.CheckState = CheckState.Unchecked
                            emailOption.CheckState = CheckState.Unchecked
                            stoplyerOption.CheckState = CheckState.Unchecked
                            startplyerOption.CheckState = CheckState.Unchecked
                            remindmeOpt.CheckState = CheckState.Unchecked
                            LowerPlayersAccessOpt1.CheckState = CheckState.Unchecked
                            RaiserPlayersAccessOpt1.CheckState = CheckState.Unchecked
                            GoWbpageOption.CheckState = CheckState.Unchecked
                            PictureAccessOpt.CheckState = CheckState.Unchecked
                            CompterApplicOpt.CheckState = CheckState.Unchecked
                            SoundFindCheckBox.CheckState = CheckState.Unchecked
                            mousefunctChk.CheckState = CheckState.Unchecked
                            AutoCollActvChk.CheckState = CheckState.Unchecked
                            AutoColDesActChk.CheckState = CheckState.Unchecked
                        End If

                    End If
                    If AutomaticSProgRepeat.CheckState = CheckState.Checked Then
                        emailOption.CheckState = CheckState.Unchecked
                        PchkActivatebox2.CheckState = CheckState.Checked
                    End If
                End If
            End If
        Catch ex As Exception
        End Try



        Try
            ' Song triggers also need a per-slot player checkbox. `And` evaluates both operands,
            ' which here only costs an extra CheckState read.
            If SongFunctionsCheckBox.CheckState = CheckState.Checked Then
                If schkActivatebox1.CheckState = CheckState.Checked And PlayerSs5.CheckState = CheckState.Checked Then
                    ' Refreshed on every tick while the slot is armed. indexingNum1 shows the
                    ' 1-based position, so the third item gives 3 and no selection (SelectedIndex
                    ' -1) gives 0.
                    SelectionRunning.Text = ChordsDJList5.SelectedItem
                    indexingNum1.Text = ChordsDJList5.SelectedIndex + 1
                    ' Matches on the selected item's text, ignoring case, and calls
                    ' songsearching3.
                    If SelectionRunning.Text = SongTransitSaver.Text Then
                        songsearching3()
                        schkActivatebox1.CheckState = CheckState.Unchecked
                        If AutomaticSProgRepeat.CheckState = CheckState.Checked Then
                            schkActivatebox1.CheckState = CheckState.Checked
                            emailOption.CheckState = CheckState.Unchecked
                        Else
                            PlayAllPlayrsSimult.CheckState = CheckState.Unchecked
                            ShutDownOpt.CheckState = CheckState.Unchecked
                            RestartOpt.CheckState = CheckState.Unchecked
                            emailOption.CheckState = CheckState.Unchecked
                            stoplyerOption.CheckState = CheckState.Unchecked
                            startplyerOption.CheckState = CheckState.Unchecked
                            remindmeOpt.CheckState = CheckState.Unchecked
                            LowerPlayersAccessOpt1.CheckState = CheckState.Unchecked
                            RaiserPlayersAccessOpt1.CheckState = CheckState.Unchecked
                            GoWbpageOption.CheckState = CheckState.Unchecked
                            PictureAccessOpt.CheckState = CheckState.Unchecked
                            CompterApplicOpt.CheckState = CheckState.Unchecked
                            SoundFindCheckBox.CheckState = CheckState.Unchecked
                            mousefunctChk.CheckState = CheckState.Unchecked
                            AutoCollActvChk.CheckState = CheckState.Unchecked
                            AutoColDesActChk.CheckState = CheckState.Unchecked
                        End If

                        ' This sits inside the match test, after the If/Else, so it only repeats
                        ' the re-arm from the branch above. Unlike the photo slots, this slot is
                        ' not re-armed on ticks without a match.
                        If AutomaticSProgRepeat.CheckState = CheckState.Checked Then
                            emailOption.CheckState = CheckState.Unchecked
                            schkActivatebox1.CheckState = CheckState.Checked
                        End If
                    End If
                End If


                ' Second song slot, gated by PlayerSF5b and compared with SongTransitSaver2. Both
                ' song slots read the same ChordsDJList5 selection.
                If schkActivatebox2.CheckState = CheckState.Checked And PlayerSF5b.CheckState = CheckState.Checked Then
                    SelectionRunning.Text = ChordsDJList5.SelectedItem
                    indexingNum1.Text = ChordsDJList5.SelectedIndex + 1
                    If SelectionRunning.Text = SongTransitSaver2.Text Then
                        songsearching3()
                        schkActivatebox2.CheckState = CheckState.Unchecked
                        If AutomaticSProgRepeat.CheckState = CheckState.Checked Then
                            schkActivatebox2.CheckState = CheckState.Checked
                            emailOption.CheckState = CheckState.Unchecked
                        Else
                            PlayAllPlayrsSimult.CheckState = CheckState.Unchecked
                            ShutDownOpt.CheckState = CheckState.Unchecked
                            RestartOpt.CheckState = CheckState.Unchecked
                            emailOption.CheckState = CheckState.Unchecked
                            stoplyerOption.CheckState = CheckState.Unchecked
                            startplyerOption.CheckState = CheckState.Unchecked
                            remindmeOpt.CheckState = CheckState.Unchecked
                            LowerPlayersAccessOpt1.CheckState = CheckState.Unchecked
                            RaiserPlayersAccessOpt1.CheckState = CheckState.Unchecked
                            GoWbpageOption.CheckState = CheckState.Unchecked
                            PictureAccessOpt.CheckState = CheckState.Unchecked
                            CompterApplicOpt.CheckState = CheckState.Unchecked
                            SoundFindCheckBox.CheckState = CheckState.Unchecked
                            mousefunctChk.CheckState = CheckState.Unchecked
                            AutoCollActvChk.CheckState = CheckState.Unchecked
                            AutoColDesActChk.CheckState = CheckState.Unchecked
                        End If

                    End If
                    ' Uses AutomaticSProgRepeat2 and runs on every tick, while the match branch
                    ' above tests AutomaticSProgRepeat. With only Repeat2 checked, a match calls
                    ' songsearching3, unchecks the slot and clears the sixteen options, then this
                    ' line re-arms the slot on the same tick.
                    If AutomaticSProgRepeat2.CheckState = CheckState.Checked Then
                        emailOption.CheckState = CheckState.Unchecked
                        schkActivatebox2.CheckState = CheckState.Checked
                    End If
                End If
            End If
        Catch ex As Exception
        End Try


        Try
            ' Index triggers fire on a list position rather than on an item's text, and both slots
            ' call indexsearching1.
            If IndexSongFunctionsCheckbox.CheckState = CheckState.Checked Then
                If IndexChkActivateBox1.CheckState = CheckState.Checked And PlayerIS5.CheckState = CheckState.Checked Then
                    SelectionRunning.Text = ChordsDJList5.SelectedItem
                    ' CurrentIndex1 shows the 1-based position on every tick the slot is armed,
                    ' whether or not it matches.
                    CurrentIndex1.Text = ChordsDJList5.SelectedIndex + 1
                    ' An Integer compared with text converts the text to a number. For example,
                    ' with the third item selected, 2 + 1 = 3 matches "3". Non-numeric text in
                    ' indexBox1 is skipped without a comparison, so this trigger cannot fire.
                    ' With nothing selected the left side is 0.
                    If IsNumeric(indexBox1.Text) AndAlso ChordsDJList5.SelectedIndex + 1 = indexBox1.Text Then
                        indexsearching1()
                        ' Same disarm-or-re-arm pattern as the other slots: with
                        ' AutomaticSProgRepeat on, indexsearching1 runs again on each following
                        ' tick while this position stays selected.
                        IndexChkActivateBox1.CheckState = CheckState.Unchecked
                        If AutomaticSProgRepeat.CheckState = CheckState.Checked Then
                            IndexChkActivateBox1.CheckState = CheckState.Checked
                            emailOption.CheckState = CheckState.Unchecked
                        Else
                            PlayAllPlayrsSimult.CheckState = CheckState.Unchecked
                            ShutDownOpt.CheckState = CheckState.Unchecked
                            RestartOpt.CheckState = CheckState.Unchecked
                            emailOption.CheckState = CheckState.Unchecked
                            stoplyerOption.CheckState = CheckState.Unchecked
                            startplyerOption.CheckState = CheckState.Unchecked
                            remindmeOpt.CheckState = CheckState.Unchecked
                            LowerPlayersAccessOpt1.CheckState = CheckState.Unchecked
                            RaiserPlayersAccessOpt1.CheckState = CheckState.Unchecked
                            GoWbpageOption.CheckState = CheckState.Unchecked
                            PictureAccessOpt.CheckState = CheckState.Unchecked
                            CompterApplicOpt.CheckState = CheckState.Unchecked
                            SoundFindCheckBox.CheckState = CheckState.Unchecked
                            mousefunctChk.CheckState = CheckState.Unchecked
                            AutoCollActvChk.CheckState = CheckState.Unchecked
                            AutoColDesActChk.CheckState = CheckState.Unchecked
                        End If

                        If AutomaticSProgRepeat.CheckState = CheckState.Checked Then
                            emailOption.CheckState = CheckState.Unchecked
                            IndexChkActivateBox1.CheckState = CheckState.Checked
                        End If
                    End If
                End If


                ' Second index slot, gated by PlayerIS5b, showing its position in CurrentIndex2
                ' and comparing with indexBox2.
                If IndexChkActivateBox2.CheckState = CheckState.Checked And PlayerIS5b.CheckState = CheckState.Checked Then
                    SelectionRunning.Text = ChordsDJList5.SelectedItem
                    CurrentIndex2.Text = ChordsDJList5.SelectedIndex + 1
                    ' This Integer-to-text comparison has no IsNumeric guard. Text in indexBox2
                    ' that is not a number makes the conversion throw; the Catch below absorbs it
                    ' and the index block ends for this tick.
                    If ChordsDJList5.SelectedIndex + 1 = indexBox2.Text Then
                        indexsearching1()
                        IndexChkActivateBox2.CheckState = CheckState.Unchecked
                        If AutomaticSProgRepeat.CheckState = CheckState.Checked Then
                            IndexChkActivateBox2.CheckState = CheckState.Checked
                            emailOption.CheckState = CheckState.Unchecked
                        Else
                            PlayAllPlayrsSimult.CheckState = CheckState.Unchecked
                            ShutDownOpt.CheckState = CheckState.Unchecked
                            RestartOpt.CheckState = CheckState.Unchecked
                            emailOption.CheckState = CheckState.Unchecked
                            stoplyerOption.CheckState = CheckState.Unchecked
                            startplyerOption.CheckState = CheckState.Unchecked
                            remindmeOpt.CheckState = CheckState.Unchecked
                            LowerPlayersAccessOpt1.CheckState = CheckState.Unchecked
                            RaiserPlayersAccessOpt1.CheckState = CheckState.Unchecked
                            GoWbpageOption.CheckState = CheckState.Unchecked
                            PictureAccessOpt.CheckState = CheckState.Unchecked
                            CompterApplicOpt.CheckState = CheckState.Unchecked
                            SoundFindCheckBox.CheckState = CheckState.Unchecked
                            mousefunctChk.CheckState = CheckState.Unchecked
                            AutoCollActvChk.CheckState = CheckState.Unchecked
                            AutoColDesActChk.CheckState = CheckState.Unchecked
                        End If

                        ' Re-arms with AutomaticSProgRepeat2, and only on a match, while the
                        ' branch above used AutomaticSProgRepeat.
                        If AutomaticSProgRepeat2.CheckState = CheckState.Checked Then
                            emailOption.CheckState = CheckState.Unchecked
                            IndexChkActivateBox2.CheckState = CheckState.Checked
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
        End Try

        Try
            ' Captured before anything below changes the selection, so it holds the index of the
            ' item that was playing. Each sequential advance adds 1 to it.
            Dim tmep5 As Integer = ChordsDJList5.SelectedIndex
            ' Nothing in this block happens unless cmplayer5 reports wmppsStopped; in any other
            ' play state the tick ends here.
            If cmplayer5.playState = WMPLib.WMPPlayState.wmppsStopped Then
                Dim TCount As Integer = ChordsDJList5.Items.Count
                ' TCount5 keeps this count as text. The Catch below compares against it when
                ' deciding whether a next item exists.
                TCount5.Text = TCount
                ' Shows the idle icons first; each branch that starts playback switches Pause5 and
                ' playselec5 back.
                PicQuick5.BackgroundImage = My.Resources.photo
                playselec5.Visible = True
                Pause5.Visible = False
                Try
                    ' The inner Catch swallows a failure in player5. The idle icons then stay
                    ' shown and execution goes on to the checks below.
                    If randomItems.CheckState = CheckState.Checked Then
                        player5()
                        Pause5.Visible = True
                        playselec5.Visible = False
                        If My.Forms.Player5.Visible = True Then matchPlayersIcons()

                        ' Exit Sub ends the handler here, so none of the checks below run on
                        ' this tick.
                        Exit Sub
                    End If
                Catch
                End Try

                ' randomplayers takes priority over the sequential branches: the Exit Try at its
                ' end skips them and the Catch, whichever inner branch ran.
                If randomplayers.CheckState = CheckState.Checked Then

                    If RepeatCB5.CheckState = CheckState.Checked Then

                        TCount5.Text = ChordsDJList5.Items.Count
                        ' This is a string comparison under Option Compare Text. A count of 12
                        ' gives "12", which sorts after "0" because '1' follows '0'; a count of 0
                        ' gives "0", which is not greater. Since a count never has a leading zero,
                        ' this passes for every count of 1 or more.
                        If TCount5.Text > "0" Then

                            Pause5.Visible = True
                            playselec5.Visible = False
                            If My.Forms.Player5.Visible = True Then matchPlayersIcons()
                            cmplayer5.settings.volume = TrackBar5.Value
                            ' Repeat reloads the same selected item into cmplayer5 at the
                            ' TrackBar5 volume.
                            cmplayer5.URL = ChordsDJList5.SelectedItem
                            Timer5.Start()
                            Timer11.Start()
                        End If
                    Else
                        ' Without repeat, both timers stop before randomplyer is called, so this
                        ' player stops polling until they are started again.
                        Timer5.Stop()
                        Timer11.Stop()
                        randomplyer()
                    End If
                    Exit Try
                End If

                ' With randomItems checked, this is only reached when the player5 call above
                ' threw. The timers are stopped and player5 is tried again; a second failure goes
                ' to the outer Catch.
                If randomItems.CheckState = CheckState.Checked Then
                    Timer5.Stop()
                    Timer11.Stop()
                    player5()
                    Pause5.Visible = True
                    playselec5.Visible = False
                    If My.Forms.Player5.Visible = True Then matchPlayersIcons()
                Else
                    ' With photo functions on, a pending sound-find result can replace the normal
                    ' next-item advance.
                    If PhotoFunctionsCheckBox.CheckState = CheckState.Checked Then
                        ' With SoundFind1 empty the list advances to the next item as usual.
                        If SoundFindCheckBox.CheckState = CheckState.Checked And SoundFind1.Text <> "" Then
                            If SoundFind1.Text <> "" Then
                                If SoundFindCheckBox.CheckState = CheckState.Checked Then
                                    ' A saved searchSaver5 of 0 means resume after
                                    ' searchSavePrev1: with searchSavePrev1 at 6, the list selects
                                    ' index 6 + 1 = 7, the eighth item. Any other value is used
                                    ' directly as the index. A value that CInt cannot convert, or
                                    ' an index out of range, throws into the outer Catch.
                                    If CInt(My.Settings.searchSaver5) = 0 Then
                                        ChordsDJList5.SelectedIndex = CInt(My.Settings.searchSavePrev1) + 1
                                        cmplayer5.settings.volume = TrackBar5.Value
                                        cmplayer5.URL = ChordsDJList5.SelectedItem
                                        Timer11.Start()
                                        SelectionRunning.Text = ChordsDJList5.SelectedItem
                                        indexingNum1.Text = ChordsDJList5.SelectedIndex + 1
                                        ' Unchecking makes the jump one-shot, so the next stop
                                        ' advances sequentially again.
                                        SoundFindCheckBox.CheckState = CheckState.Unchecked
                                        Pause5.Visible = True
                                        playselec5.Visible = False
                                        If My.Forms.Player5.Visible = True Then matchPlayersIcons()
                                    Else
                                        ' This branch does not reassign the volume, so cmplayer5
                                        ' keeps whatever volume it already has.
                                        ChordsDJList5.SelectedIndex = CInt(My.Settings.searchSaver5)
                                        cmplayer5.URL = ChordsDJList5.SelectedItem
                                        Timer11.Start()
                                        SelectionRunning.Text = ChordsDJList5.SelectedItem
                                        indexingNum1.Text = ChordsDJList5.SelectedIndex + 1
                                        SoundFindCheckBox.CheckState = CheckState.Unchecked
                                        Pause5.Visible = True
                                        playselec5.Visible = False
                                        If My.Forms.Player5.Visible = True Then matchPlayersIcons()
                                    End If
                                End If
                            End If

                        Else
                            ' If the finished item was the last, tmep5 + 1 equals the item count,
                            ' and setting SelectedIndex throws ArgumentOutOfRangeException before
                            ' the URL changes; control passes to the Catch below. With 5 items and
                            ' index 4 finished, assigning 5 throws.
                            ChordsDJList5.SelectedIndex = tmep5 + 1
                            cmplayer5.settings.volume = TrackBar5.Value
                            cmplayer5.URL = ChordsDJList5.SelectedItem
                            Timer11.Start()
                            SelectionRunning.Text = ChordsDJList5.SelectedItem
                            indexingNum1.Text = ChordsDJList5.SelectedIndex + 1
                            Pause5.Visible = True
                            playselec5.Visible = False
                            If My.Forms.Player5.Visible = True Then matchPlayersIcons()
                        End If
                    Else
                        ' Without photo functions, the choice is only between repeating the
                        ' current item and advancing to the next.
                        If RepeatCB5.CheckState = CheckState.Checked Then
                            TCount5.Text = ChordsDJList5.Items.Count
                            If TCount5.Text > "0" Then
                                cmplayer5.settings.volume = TrackBar5.Value
                                cmplayer5.URL = ChordsDJList5.SelectedItem
                                Timer11.Start()
                                Pause5.Visible = True
                                playselec5.Visible = False
                                If My.Forms.Player5.Visible = True Then matchPlayersIcons()
                            End If
                        Else
                            ' Advances past the finished item; at the end of the list the same
                            ' out-of-range throw sends control to the Catch.
                            ChordsDJList5.SelectedIndex = tmep5 + 1
                            cmplayer5.settings.volume = TrackBar5.Value
                            cmplayer5.URL = ChordsDJList5.SelectedItem
                            Timer11.Start()
                            SelectionRunning.Text = ChordsDJList5.SelectedItem
                            indexingNum1.Text = ChordsDJList5.SelectedIndex + 1
                            Pause5.Visible = True
                            playselec5.Visible = False
                            If My.Forms.Player5.Visible = True Then matchPlayersIcons()
                        End If
                    End If
                End If
            End If
        Catch
            ' Reached when anything in the advance block throws, most often the out-of-range
            ' advance at the end of the list. The repeat, random and hand-off choices are then
            ' made again here.
            If RepeatCB5.Checked Then
                TCount5.Text = ChordsDJList5.Items.Count
                If TCount5.Text > "0" Then
                    cmplayer5.settings.volume = TrackBar5.Value
                    cmplayer5.URL = ChordsDJList5.SelectedItem
                    Timer11.Start()
                    Pause5.Visible = True
                    playselec5.Visible = False
                    If My.Forms.Player5.Visible = True Then matchPlayersIcons()
                End If
            Else
                ' After an out-of-range advance the selection is unchanged, so re-reading it gives
                ' the index of the item that just finished. This Dim is local to the Catch; the
                ' Try block's tmep5 is out of scope here.
                Dim tmep5 As Integer = ChordsDJList5.SelectedIndex
                ' AutomaticDJ hands playback to player6 after stopping this player's two timers.
                If AutomaticDJ.CheckState = CheckState.Checked Then
                    Timer5.Stop()
                    Timer11.Stop()
                    player6()

                Else
                    If randomplayers.CheckState = CheckState.Checked Then
                        Timer5.Stop()
                        Timer11.Stop()
                        randomplyer()
                    Else

                        If randomItems.CheckState = CheckState.Checked Then
                            Timer5.Stop()
                            Timer11.Stop()
                            player5()
                            Pause5.Visible = True
                            playselec5.Visible = False
                            If My.Forms.Player5.Visible = True Then matchPlayersIcons()
                        Else
                            ' An Integer compared with text converts the text to a number. With 5
                            ' items and index 4 finished, 5 < 5 is false and the timers stop; with
                            ' index 2 finished, 3 < 5 selects index 3.
                            If tmep5 + 1 < TCount5.Text Then
                                ChordsDJList5.SelectedIndex = tmep5 + 1
                                cmplayer5.settings.volume = TrackBar5.Value
                                cmplayer5.URL = ChordsDJList5.SelectedItem
                                Timer11.Start()
                                Pause5.Visible = True
                                playselec5.Visible = False
                                If My.Forms.Player5.Visible = True Then matchPlayersIcons()
                            Else
                                ' End of the list without repeat. Stopping Timer5 also stops the
                                ' trigger blocks above until something restarts it, and the idle
                                ' icons set at the top of the block stay shown.
                                Timer5.Stop()
                                Timer11.Stop()

                                If My.Forms.Player5.Visible = True Then matchPlayersIcons()

                            End If
                        End If
                    End If
                End If
            End If
        End Try
    End Sub
End Class
