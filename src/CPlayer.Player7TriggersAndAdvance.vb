' Timer13's tick handler watches cmplayer7 and its playlist ChordsDJList7. On each tick it keeps
' the Player7 icons in step, then checks three groups of armed triggers: photo, song and index.
' Each trigger compares the current selection with a stored target and, on a match, runs a search
' routine and then either stays armed under repeat or clears a fixed set of option boxes. Each
' group sits in its own Try with an empty Catch, so an exception in one group does not stop the
' later groups. Last, when cmplayer7 has stopped, it picks what plays next, and an exception there
' falls into a Catch that makes the choice again with an AutomaticDJ hand-off and an end-of-list
' stop. Option Compare Text makes every string equality and ordering check here ignore case.
Option Compare Text

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The four Try blocks run in a fixed order on every tick, so trigger handling always happens
    ''' before the stopped-player logic. Some branches stop Timer13 itself, which ends these ticks
    ''' until something starts it again, as the repeat branch for random players does.
    ''' </summary>
    Public Sub Timer13_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer13.Tick

        Try
            'this will constantly match between the playback positions for the player and the player icons.
            If My.Forms.Player7.Visible = True Then
                ' My.Forms.Player7 is the default instance, which My.Forms creates on first access
                ' if there is none. The sync runs only while that form is shown.
                matchPlayersIcons()
            End If
            ' Photo triggers are checked only while PhotoFunctionsCheckBox is ticked. Two
            ' independent slots, armed by PchkActivatebox1 and PchkActivatebox2, share
            ' CurrentFotoDisplaying but each has its own target text.
            If Me.PhotoFunctionsCheckBox.CheckState = CheckState.Checked Then
                If PchkActivatebox1.CheckState = CheckState.Checked Then
                    ' PlayerFS1 to PlayerFS8 choose which picture list supplies the current item.
                    ' Each checked box overwrites the last, so the highest-numbered checked one
                    ' wins: with PlayerFS2 and PlayerFS5 both checked, the text comes from
                    ' PictureListBox13. If none is checked, CurrentFotoDisplaying keeps whatever
                    ' text it already had.
                    If PlayerFS1.CheckState = CheckState.Checked Then
                        CurrentFotoDisplaying.Text = PictureListBox9.SelectedItem
                    End If
                    If PlayerFS2.CheckState = CheckState.Checked Then
                        CurrentFotoDisplaying.Text = PictureListBox10.SelectedItem
                    End If
                    If PlayerFS3.CheckState = CheckState.Checked Then
                        CurrentFotoDisplaying.Text = PictureListBox11.SelectedItem
                    End If
                    If PlayerFS4.CheckState = CheckState.Checked Then
                        CurrentFotoDisplaying.Text = PictureListBox12.SelectedItem
                    End If
                    If PlayerFS5.CheckState = CheckState.Checked Then
                        CurrentFotoDisplaying.Text = PictureListBox13.SelectedItem
                    End If
                    If PlayerFS6.CheckState = CheckState.Checked Then
                        CurrentFotoDisplaying.Text = PictureListBox14.SelectedItem
                    End If
                    If PlayerFS7.CheckState = CheckState.Checked Then
                        CurrentFotoDisplaying.Text = PictureListBox15.SelectedItem
                    End If
                    If PlayerFS8.CheckState = CheckState.Checked Then
                        CurrentFotoDisplaying.Text = PictureListBox16.SelectedItem
                    End If
                    ' This equality check ignores case because of Option Compare Text, so
                    ' "Beach.JPG" matches "beach.jpg". On a match, fotosearching1 runs before any
                    ' checkbox changes.
                    If CurrentFotoDisplaying.Text = PictureTransitSaver.Text Then
                        fotosearching1()
                        ' Unchecking and then conditionally re-checking gives the net result. With
                        ' AutomaticSProgRepeat ticked, the slot stays armed and only emailOption
                        ' is cleared. Without it, the slot is disarmed and the option boxes below
                        ' are reset so they do not act again.
                        PchkActivatebox1.CheckState = CheckState.Unchecked
                        If AutomaticSProgRepeat.CheckState = CheckState.Checked Then
                            PchkActivatebox1.CheckState = CheckState.Checked
                            emailOption.CheckState = CheckState.Unchecked
                        Else
                            ' These sixteen option boxes are cleared together. The same list
                            ' appears in every trigger branch of this handler, so a new option
                            ' added in one place also has to be added in the others.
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
                    ' This runs on every tick while slot 1 is armed, whether or not it matched.
                    ' Under repeat it therefore keeps PchkActivatebox1 checked and emailOption
                    ' cleared on each pass.
                    If AutomaticSProgRepeat.CheckState = CheckState.Checked Then
                        emailOption.CheckState = CheckState.Unchecked
                        PchkActivatebox1.CheckState = CheckState.Checked
                    End If
                End If
                ' Slot 2 works like slot 1 but compares against PictureTransitSaver2. Both slots
                ' call the same fotosearching1.
                If PchkActivatebox2.CheckState = CheckState.Checked Then
                    If PlayerFS1.CheckState = CheckState.Checked Then
                        CurrentFotoDisplaying.Text = PictureListBox9.SelectedItem
                    End If
                    If PlayerFS2.CheckState = CheckState.Checked Then
                        CurrentFotoDisplaying.Text = PictureListBox10.SelectedItem
                    End If
                    If PlayerFS3.CheckState = CheckState.Checked Then
                        CurrentFotoDisplaying.Text = PictureListBox11.SelectedItem
                    End If
                    If PlayerFS4.CheckState = CheckState.Checked Then
                        CurrentFotoDisplaying.Text = PictureListBox12.SelectedItem
                    End If
                    If PlayerFS5.CheckState = CheckState.Checked Then
                        CurrentFotoDisplaying.Text = PictureListBox13.SelectedItem
                    End If
                    If PlayerFS6.CheckState = CheckState.Checked Then
                        CurrentFotoDisplaying.Text = PictureListBox14.SelectedItem
                    End If
                    If PlayerFS7.CheckState = CheckState.Checked Then
                        CurrentFotoDisplaying.Text = PictureListBox15.SelectedItem
                    End If
                    If PlayerFS8.CheckState = CheckState.Checked Then
                        CurrentFotoDisplaying.Text = PictureListBox16.SelectedItem
                    End If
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
            ' Song triggers need SongFunctionsCheckBox ticked, and slot 1 also needs PlayerSs7.
            ' They read ChordsDJList7 directly, so they follow cmplayer7's playlist and not the
            ' picture lists.
            If Me.SongFunctionsCheckBox.CheckState = CheckState.Checked Then
                If schkActivatebox1.CheckState = CheckState.Checked And PlayerSs7.CheckState = CheckState.Checked Then
                    SelectionRunning.Text = ChordsDJList7.SelectedItem
                    ' The position is shown 1-based. With nothing selected, SelectedIndex is -1,
                    ' so the box shows 0.
                    indexingNum1.Text = ChordsDJList7.SelectedIndex + 1
                    ' As with the photo triggers, this compares the whole item text without regard
                    ' to case.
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
                        ' This re-arm sits inside the match branch, so for song slot 1 it happens
                        ' only on a tick where the target was reached. The photo slots re-arm on
                        ' every tick instead.
                        If AutomaticSProgRepeat.CheckState = CheckState.Checked Then
                            emailOption.CheckState = CheckState.Unchecked
                            schkActivatebox1.CheckState = CheckState.Checked
                        End If
                    End If
                End If
                ' Slot 2 needs PlayerSF7b and compares the same current item against
                ' SongTransitSaver2. It also calls songsearching3.
                If schkActivatebox2.CheckState = CheckState.Checked And PlayerSF7b.CheckState = CheckState.Checked Then
                    SelectionRunning.Text = ChordsDJList7.SelectedItem
                    indexingNum1.Text = ChordsDJList7.SelectedIndex + 1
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
                    ' Slot 2 re-arms on every tick it is armed and reads AutomaticSProgRepeat2
                    ' here, while the branch inside its match reads AutomaticSProgRepeat.
                    If AutomaticSProgRepeat2.CheckState = CheckState.Checked Then
                        emailOption.CheckState = CheckState.Unchecked
                        schkActivatebox2.CheckState = CheckState.Checked
                    End If
                End If
            End If
        Catch ex As Exception
        End Try

        Try
            ' Index triggers fire on list position rather than item text. Slot 1 requires
            ' PlayerIS7 and slot 2 requires PlayerIS7b.
            If Me.IndexSongFunctionsCheckbox.CheckState = CheckState.Checked Then
                If IndexChkActivateBox1.CheckState = CheckState.Checked And PlayerIS7.CheckState = CheckState.Checked Then
                    SelectionRunning.Text = ChordsDJList7.SelectedItem
                    ' CurrentIndex1 shows the same 1-based position that the comparison below
                    ' uses.
                    CurrentIndex1.Text = ChordsDJList7.SelectedIndex + 1
                    ' The integer is compared with the box text after numeric conversion; index 2
                    ' matches "3". Non-numeric text is skipped without a comparison, so this
                    ' trigger cannot fire.
                    If IsNumeric(indexBox1.Text) AndAlso ChordsDJList7.SelectedIndex + 1 = indexBox1.Text Then
                        indexsearching1()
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
                        ' This is inside the match branch, so slot 1 is re-armed only after it has
                        ' fired.
                        If AutomaticSProgRepeat.CheckState = CheckState.Checked Then
                            emailOption.CheckState = CheckState.Unchecked
                            IndexChkActivateBox1.CheckState = CheckState.Checked
                        End If
                    End If
                End If
                If IndexChkActivateBox2.CheckState = CheckState.Checked And PlayerIS7b.CheckState = CheckState.Checked Then
                    SelectionRunning.Text = ChordsDJList7.SelectedItem
                    CurrentIndex2.Text = ChordsDJList7.SelectedIndex + 1
                    ' Comparing an Integer with a String converts the text to a number, so "4"
                    ' matches selected index 3. Non-numeric text throws InvalidCastException,
                    ' which the empty Catch swallows, so the rest of this block is skipped for
                    ' that tick.
                    If ChordsDJList7.SelectedIndex + 1 = indexBox2.Text Then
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
                        ' As with song slot 2, the final re-arm here reads AutomaticSProgRepeat2,
                        ' while the branch just above reads AutomaticSProgRepeat.
                        If AutomaticSProgRepeat2.CheckState = CheckState.Checked Then
                            emailOption.CheckState = CheckState.Unchecked
                            IndexChkActivateBox2.CheckState = CheckState.Checked
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
        End Try

        ' This block picks the next item only after playback has stopped. Anything that throws
        ' inside it, including moving past the last list entry, runs the fallback in the Catch
        ' below instead.
        Try
            'this will repeat the playlist especially the one currently being viewed
            Dim getIndex7 = ChordsDJList7.SelectedIndex
            ' WMPLib reports wmppsStopped once the current track has finished or been stopped,
            ' so everything below runs only between tracks.
            If cmplayer7.playState = WMPLib.WMPPlayState.wmppsStopped Then
                ' On a stop, the count is refreshed, the photo icon is set, and the play button
                ' replaces the pause button. Whichever branch then starts a new item swaps those
                ' buttons back.
                Dim itemcnt As Integer = ChordsDJList7.Items.Count
                TCount7.Text = itemcnt
                PicQuick7.BackgroundImage = My.Resources.photo
                playselec7.Visible = True
                Pause7.Visible = False
                ''this will repeat the last playing player stream if the RandomItemsCheckBox is checked
                Try
                    ' Random items take priority over every other mode, and Exit Sub skips the
                    ' remaining choices. Because of the inner Try, a failure inside player7
                    ' continues to the checks below rather than jumping to the outer Catch.
                    If randomItems.CheckState = CheckState.Checked Then
                        player7()
                        Pause7.Visible = True
                        playselec7.Visible = False
                        If My.Forms.Player7.Visible = True Then
                            matchPlayersIcons()
                        End If
                        Exit Sub
                    End If
                Catch
                End Try
                If randomplayers.CheckState = CheckState.Checked Then
                    If RepeatCB7.CheckState = CheckState.Checked Then
                        TCount7.Text = ChordsDJList7.Items.Count
                        ' This is a text comparison. A count of 0 gives "0", which is not greater,
                        ' so nothing plays. Any positive count, for example "12", starts with a
                        ' digit from 1 to 9 and compares greater.
                        If TCount7.Text > "0" Then
                            Pause7.Visible = True
                            playselec7.Visible = False
                            If My.Forms.Player7.Visible = True Then
                                matchPlayersIcons()
                            End If
                            ' The volume from TrackBar7 is applied before the URL is assigned. The
                            ' same selected item is then loaded again, so under repeat the current
                            ' entry replays.
                            cmplayer7.settings.volume = TrackBar7.Value
                            cmplayer7.URL = ChordsDJList7.SelectedItem
                            ' Both timers are restarted, so polling continues after the replay has
                            ' been queued.
                            Timer13.Start()
                            Timer19.Start()
                        End If
                    Else
                        ' Both timers are stopped before randomplyer runs, so this handler stops
                        ' polling cmplayer7 while another choice is made.
                        Timer13.Stop()
                        Timer19.Stop()
                        randomplyer()
                    End If
                Else
                    If randomItems.CheckState = CheckState.Checked Then
                        Timer13.Stop()
                        Timer19.Stop()
                        player7()
                        Pause7.Visible = True
                        playselec7.Visible = False
                        If My.Forms.Player7.Visible = True Then
                            matchPlayersIcons()
                        End If
                    Else
                        If PhotoFunctionsCheckBox.CheckState = CheckState.Checked Then
                            ' The check on SoundFind1 is part of this condition, so the nested
                            ' checks below always pass once inside.
                            If SoundFindCheckBox.CheckState = CheckState.Checked And SoundFind1.Text <> "" Then
                                ' With sound find checked but SoundFind1 empty, the plain advance
                                ' below runs instead.
                                If SoundFind1.Text <> "" Then
                                    If SoundFindCheckBox.CheckState = CheckState.Checked Then
                                        ' The saved settings are converted with CInt, so
                                        ' non-numeric values throw into the Catch fallback. When
                                        ' searchSaver7 is 0, playback resumes just after
                                        ' searchSavePrev1: a value of "3" selects index 4, the
                                        ' fifth entry. Otherwise the saved index itself is
                                        ' selected.
                                        If CInt(My.Settings.searchSaver7) = 0 Then
                                            ChordsDJList7.SelectedIndex = CInt(My.Settings.searchSavePrev1) + 1
                                            cmplayer7.settings.volume = TrackBar7.Value
                                            cmplayer7.URL = ChordsDJList7.SelectedItem
                                            Timer19.Start()
                                            SelectionRunning.Text = ChordsDJList7.SelectedItem
                                            indexingNum1.Text = ChordsDJList7.SelectedIndex + 1
                                            ' Sound find is one-shot. Clearing it means the next
                                            ' stop takes the plain advance.
                                            SoundFindCheckBox.CheckState = CheckState.Unchecked
                                            Pause7.Visible = True
                                            playselec7.Visible = False
                                            If My.Forms.Player7.Visible = True Then
                                                matchPlayersIcons()
                                            End If
                                        Else
                                            ChordsDJList7.SelectedIndex = CInt(My.Settings.searchSaver7)
                                            cmplayer7.URL = ChordsDJList7.SelectedItem
                                            Timer19.Start()
                                            SelectionRunning.Text = ChordsDJList7.SelectedItem
                                            indexingNum1.Text = ChordsDJList7.SelectedIndex + 1
                                            SoundFindCheckBox.CheckState = CheckState.Unchecked
                                            Pause7.Visible = True
                                            playselec7.Visible = False
                                            If My.Forms.Player7.Visible = True Then
                                                matchPlayersIcons()
                                            End If
                                        End If
                                    End If
                                    ' Exit Sub keeps the sound-find jump from being followed by
                                    ' any other advance on the same tick.
                                    Exit Sub
                                End If
                            Else
                                ' This advances one entry. On the last entry, setting
                                ' SelectedIndex to the item count throws
                                ' ArgumentOutOfRangeException, and the Catch fallback handles the
                                ' end of the list.
                                ChordsDJList7.SelectedIndex = getIndex7 + 1
                                cmplayer7.settings.volume = TrackBar7.Value
                                cmplayer7.URL = ChordsDJList7.SelectedItem
                                Timer19.Start()
                                SelectionRunning.Text = ChordsDJList7.SelectedItem
                                indexingNum1.Text = ChordsDJList7.SelectedIndex + 1
                                Pause7.Visible = True
                                playselec7.Visible = False
                                If My.Forms.Player7.Visible = True Then
                                    matchPlayersIcons()
                                End If
                            End If
                        Else
                            ' With photo functions off, repeat replays the current selection
                            ' without moving it. A list with no items starts nothing.
                            If RepeatCB7.CheckState = CheckState.Checked Then
                                TCount7.Text = ChordsDJList7.Items.Count
                                If TCount7.Text > "0" Then
                                    cmplayer7.settings.volume = TrackBar7.Value
                                    cmplayer7.URL = ChordsDJList7.SelectedItem
                                    Timer19.Start()
                                    Pause7.Visible = True
                                    playselec7.Visible = False
                                    If My.Forms.Player7.Visible = True Then
                                        matchPlayersIcons()
                                    End If
                                End If
                            Else
                                ' This is the same one-step advance, and it ends in the Catch when
                                ' the list is exhausted.
                                ChordsDJList7.SelectedIndex = getIndex7 + 1
                                cmplayer7.settings.volume = TrackBar7.Value
                                cmplayer7.URL = ChordsDJList7.SelectedItem
                                Timer19.Start()
                                SelectionRunning.Text = ChordsDJList7.SelectedItem
                                indexingNum1.Text = ChordsDJList7.SelectedIndex + 1
                                Pause7.Visible = True
                                playselec7.Visible = False
                                If My.Forms.Player7.Visible = True Then
                                    matchPlayersIcons()
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        Catch
            ' This fallback is reached whenever the Try above throws, most often by stepping past
            ' the last item. Repeat again replays the current selection.
            If RepeatCB7.Checked = True Then
                TCount7.Text = ChordsDJList7.Items.Count
                If TCount7.Text > "0" Then
                    cmplayer7.settings.volume = TrackBar7.Value
                    cmplayer7.URL = ChordsDJList7.SelectedItem
                    Timer19.Start()
                    Pause7.Visible = True
                    playselec7.Visible = False
                    If My.Forms.Player7.Visible = True Then
                        matchPlayersIcons()
                    End If
                End If
            Else
                ' SelectedIndex is read again here, because the Try's variable is out of scope in
                ' the Catch.
                Dim getIndex7 = ChordsDJList7.SelectedIndex
                ' In this handler AutomaticDJ is read only in this fallback, so the hand-off to
                ' player8 happens only after the Try has failed, typically at the end of the list.
                If AutomaticDJ.CheckState = CheckState.Checked Then
                    Timer13.Stop()
                    Timer19.Stop()
                    player8()
                Else
                    If randomplayers.CheckState = CheckState.Checked Then
                        Timer13.Stop()
                        Timer19.Stop()
                        randomplyer()
                    Else
                        If randomItems.CheckState = CheckState.Checked Then
                            Timer13.Stop()
                            Timer19.Stop()
                            player7()
                            Pause7.Visible = True
                            playselec7.Visible = False
                            If My.Forms.Player7.Visible = True Then
                                matchPlayersIcons()
                            End If

                        Else
                            ' The String is converted to a number for the comparison, using the
                            ' count written on a stop earlier. With 5 items and index 2, 3 is less
                            ' than 5, so the list advances to index 3. With index 4, 5 is not less
                            ' than 5, so playback stops.
                            If getIndex7 + 1 < TCount7.Text Then
                                ChordsDJList7.SelectedIndex = getIndex7 + 1
                                cmplayer7.settings.volume = TrackBar7.Value
                                cmplayer7.URL = ChordsDJList7.SelectedItem
                                Timer19.Start()
                                Pause7.Visible = True
                                playselec7.Visible = False
                                If My.Forms.Player7.Visible = True Then
                                    matchPlayersIcons()
                                End If
                            Else
                                ' At the end of the list both timers stop, so this handler no
                                ' longer fires until something starts Timer13 again.
                                Timer13.Stop()
                                Timer19.Stop()
                                If My.Forms.Player7.Visible = True Then
                                    matchPlayersIcons()
                                End If
                            End If
                        End If
                    End If

                End If

            End If
        End Try
    End Sub
End Class
