' Drives the third player's list on each Timer3 tick: it first checks user-armed triggers that
' fire when a chosen picture, song or track number comes up, then, once the media player reports
' stopped, picks what plays next. Four Try blocks run in order, so an error in one trigger group
' skips only the rest of that group and the later groups still run. The photo, song and index
' triggers share one pattern: on a match they call a search routine, then either re-arm the
' trigger when automatic repeat is on or clear a fixed set of option boxes. The advance step
' chooses among random items, random players, a saved search position, repeat and plain next-item,
' and its Catch handles running off the end of the list by handing off to player 4, to a random
' player, or by stopping Timer3 and Timer9. Option Compare Text makes every string comparison here
' case-insensitive, including the trigger matches and the TCount3 text checks.
Option Compare Text
Imports System.Runtime.InteropServices
Partial Public Class CPlayer

    ''' <summary>
    ''' Timer3 keeps ticking while a track plays, so this handler polls. The triggers are checked on
    ''' every tick, but the advance step acts only when cmplayer3 reports stopped. Branches that
    ''' hand playback to another routine stop Timer3 and Timer9 so that this list stops polling.
    ''' </summary>
    Public Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        Try
            ' Keeps the separate Player3 window's icons in step with this player; this is skipped
            ' while that form is hidden.
            If My.Forms.Player3.Visible = True Then
                matchPlayersIcons()
            End If

            ' These labels are refreshed at the start of every tick, so they always show the item
            ' selected right now. With nothing selected, SelectedIndex -1 plus 1 shows 0.
            SelectionRunning.Text = ChordsDJList3.SelectedItem
            indexingNum1.Text = ChordsDJList3.SelectedIndex + 1

            ' Photo triggers: each armed box reads the selected item of the picture list chosen by
            ' PlayerFS1 to PlayerFS8, and fires when that item equals the saved picture name.
            If PhotoFunctionsCheckBox.CheckState = CheckState.Checked Then

                ' ************First box and filtered pictures in the active or play mode *********

                If PchkActivatebox1.CheckState = CheckState.Checked Then
                    ' The eight checks are independent, so if several PlayerFS boxes are checked
                    ' the last one wins. For example, with PlayerFS2 and PlayerFS5 both checked,
                    ' PictureListBox13's item is used. With none checked, the text keeps its
                    ' previous value.
                    If PlayerFS1.CheckState = CheckState.Checked Then
                        CurrentFotoDisplaying.Text = PictureListBox9.SelectedItem()
                    End If

                    If PlayerFS2.CheckState = CheckState.Checked Then
                        CurrentFotoDisplaying.Text = PictureListBox10.SelectedItem()
                    End If

                    If PlayerFS3.CheckState = CheckState.Checked Then
                        CurrentFotoDisplaying.Text = PictureListBox11.SelectedItem()
                    End If

                    If PlayerFS4.CheckState = CheckState.Checked Then
                        CurrentFotoDisplaying.Text = PictureListBox12.SelectedItem()
                    End If

                    If PlayerFS5.CheckState = CheckState.Checked Then
                        CurrentFotoDisplaying.Text = PictureListBox13.SelectedItem()
                    End If

                    If PlayerFS6.CheckState = CheckState.Checked Then
                        CurrentFotoDisplaying.Text = PictureListBox14.SelectedItem()
                    End If

                    If PlayerFS7.CheckState = CheckState.Checked Then
                        CurrentFotoDisplaying.Text = PictureListBox15.SelectedItem()
                    End If

                    If PlayerFS8.CheckState = CheckState.Checked Then
                        CurrentFotoDisplaying.Text = PictureListBox16.SelectedItem()
                    End If

                    ' On a match the photo search runs once and then the box is disarmed. Because
                    ' the comparison ignores case, a saved name of "beach.jpg" also matches
                    ' "Beach.jpg".
                    If CurrentFotoDisplaying.Text = PictureTransitSaver.Text Then
                        fotosearching1()
                        PchkActivatebox1.CheckState = CheckState.Unchecked
                        ' With automatic repeat on, the box is re-armed at once so the trigger can
                        ' fire again the next time that picture comes up. Otherwise the box stays
                        ' off and the follow-up option boxes below are reset.
                        If AutomaticSProgRepeat.CheckState = CheckState.Checked Then
                            PchkActivatebox1.CheckState = CheckState.Checked
                            emailOption.CheckState = CheckState.Unchecked
                        Else
                            ' All six triggers in this method clear this same list of sixteen
                            ' boxes. Clearing SoundFindCheckBox also turns off the saved-search
                            ' jump used by the advance step further down.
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
                    ' This sits outside the match test, so it runs on every tick while the box is
                    ' checked: with automatic repeat on, emailOption is held unchecked the whole
                    ' time the photo trigger is armed.
                    If AutomaticSProgRepeat.CheckState = CheckState.Checked Then
                        emailOption.CheckState = CheckState.Unchecked
                        PchkActivatebox1.CheckState = CheckState.Checked
                    End If
                End If

                ' **********************second activatebox of the photo filterisng********************

                If PchkActivatebox2.CheckState = CheckState.Checked Then

                    ' This uses the same selection rule as the first box. Both boxes read the same
                    ' PlayerFS choice and differ only in the saved name they compare against,
                    ' PictureTransitSaver2.
                    If PlayerFS1.CheckState = CheckState.Checked Then
                        CurrentFotoDisplaying.Text = PictureListBox9.SelectedItem()
                    End If

                    If PlayerFS2.CheckState = CheckState.Checked Then
                        CurrentFotoDisplaying.Text = PictureListBox10.SelectedItem()
                    End If

                    If PlayerFS3.CheckState = CheckState.Checked Then
                        CurrentFotoDisplaying.Text = PictureListBox11.SelectedItem()
                    End If

                    If PlayerFS4.CheckState = CheckState.Checked Then
                        CurrentFotoDisplaying.Text = PictureListBox12.SelectedItem()
                    End If

                    If PlayerFS5.CheckState = CheckState.Checked Then
                        CurrentFotoDisplaying.Text = PictureListBox13.SelectedItem()
                    End If

                    If PlayerFS6.CheckState = CheckState.Checked Then
                        CurrentFotoDisplaying.Text = PictureListBox14.SelectedItem()
                    End If

                    If PlayerFS7.CheckState = CheckState.Checked Then
                        CurrentFotoDisplaying.Text = PictureListBox15.SelectedItem()
                    End If

                    If PlayerFS8.CheckState = CheckState.Checked Then
                        CurrentFotoDisplaying.Text = PictureListBox16.SelectedItem()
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

                    ' As with the first box, this runs on every tick while the box is checked,
                    ' whether or not a match happened.
                    If AutomaticSProgRepeat.CheckState = CheckState.Checked Then
                        emailOption.CheckState = CheckState.Unchecked
                        PchkActivatebox2.CheckState = CheckState.Checked
                    End If
                End If

            End If

        Catch ex As Exception

        End Try


        Try
            ' Song triggers: each box is gated by its own player-selection box, PlayerSs3 for the
            ' first and PlayerSF3b for the second. Both compare the current item text with a saved
            ' song name rather than a picture.
            If SongFunctionsCheckBox.CheckState = CheckState.Checked Then
                If schkActivatebox1.CheckState = CheckState.Checked And PlayerSs3.CheckState = CheckState.Checked Then
                    SelectionRunning.Text = ChordsDJList3.SelectedItem
                    indexingNum1.Text = ChordsDJList3.SelectedIndex + 1
                    ' On a case-insensitive match with SongTransitSaver, songsearching3 runs
                    ' before the box is disarmed.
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
                        ' Unlike the photo triggers, this re-arm sits inside the match block, so
                        ' it runs only on the tick the song was found.
                        If AutomaticSProgRepeat.CheckState = CheckState.Checked Then
                            emailOption.CheckState = CheckState.Unchecked
                            schkActivatebox1.CheckState = CheckState.Checked
                        End If
                    End If
                End If
                ' second player box is activated ianth eone beinga ffected is the b one
                If schkActivatebox2.CheckState = CheckState.Checked And PlayerSF3b.CheckState = CheckState.Checked Then
                    SelectionRunning.Text = ChordsDJList3.SelectedItem
                    indexingNum1.Text = ChordsDJList3.SelectedIndex + 1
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
                    ' This sits outside the match test and reads AutomaticSProgRepeat2. While this
                    ' box is checked and AutomaticSProgRepeat2 is on, the box is held armed on
                    ' every tick, even after a match cleared the option boxes.
                    If AutomaticSProgRepeat2.CheckState = CheckState.Checked Then
                        emailOption.CheckState = CheckState.Unchecked
                        schkActivatebox2.CheckState = CheckState.Checked
                    End If
                End If
            End If


        Catch ex As Exception

        End Try

        ' indexSOng ford 1 part 1 and 2

        Try
            ' Index triggers compare the list position rather than the item text. They write the
            ' current 1-based position to CurrentIndex1 or CurrentIndex2 for display.
            If IndexSongFunctionsCheckbox.CheckState = CheckState.Checked Then
                If IndexChkActivateBox1.CheckState = CheckState.Checked And PlayerIS3.CheckState = CheckState.Checked Then
                    SelectionRunning.Text = ChordsDJList3.SelectedItem
                    CurrentIndex1.Text = ChordsDJList3.SelectedIndex + 1

                    ' The index box holds a 1-based track number, so SelectedIndex 4 matches "5".
                    ' With nothing selected, -1 + 1 gives 0. Text that is not a number is skipped
                    ' without a comparison, so this trigger cannot fire.
                    If IsNumeric(indexBox1.Text) AndAlso ChordsDJList3.SelectedIndex + 1 = indexBox1.Text Then
                        ' Both index boxes call the same indexsearching1, and each then disarms
                        ' itself exactly as the song triggers do.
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
                        If AutomaticSProgRepeat.CheckState = CheckState.Checked Then
                            emailOption.CheckState = CheckState.Unchecked
                            IndexChkActivateBox1.CheckState = CheckState.Checked
                        End If
                    End If
                End If
                ' for the second index
                If IndexChkActivateBox2.CheckState = CheckState.Checked And PlayerIS3b.CheckState = CheckState.Checked Then
                    SelectionRunning.Text = ChordsDJList3.SelectedItem
                    CurrentIndex2.Text = ChordsDJList3.SelectedIndex + 1
                    ' Here the Integer is compared with indexBox2.Text by converting the text to a
                    ' number. Empty or non-numeric text raises a conversion error, which the empty
                    ' Catch swallows, so this group ends for that tick.
                    If ChordsDJList3.SelectedIndex + 1 = indexBox2.Text Then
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
                        ' Inside the match, the first re-arm check reads AutomaticSProgRepeat,
                        ' while this trailing one reads AutomaticSProgRepeat2.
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
            ' PresentPosition is captured before any branch changes the selection, so "next" means
            ' one past the item that just finished.
            Dim PresentPosition As Integer
            PresentPosition = ChordsDJList3.SelectedIndex
            ' All the advance logic waits for the stopped state; while the player is playing or
            ' paused, this block does nothing.
            If cmplayer3.playState = WMPLib.WMPPlayState.wmppsStopped Then
                ' TCount3 is refreshed here and read again by the Catch below to decide whether a
                ' next item exists.
                Dim tititl As Integer = ChordsDJList3.Items.Count
                TCount3.Text = tititl
                ' The idle look is shown first; each branch that starts playback swaps back to the
                ' pause button.
                PicQuick3.BackgroundImage = My.Resources.photo
                playselec3.Visible = True
                Pause3.Visible = False
                ' An error from player3 is swallowed by this inner Catch, and control then falls
                ' through to the branches below.
                Try
                    If randomItems.CheckState = CheckState.Checked Then
                        player3()
                        Pause3.Visible = True
                        playselec3.Visible = False
                        If My.Forms.Player3.Visible = True Then
                            matchPlayersIcons()
                        End If
                        ' player3 itself hands off to a random player when random players is on,
                        ' so the tick ends here and the hand-off runs once.
                        Exit Sub
                    End If
                Catch
                End Try
                ' Random players: with repeat on, the same selected item is replayed on this
                ' player. With repeat off, this list's timers stop and randomplyer chooses what
                ' plays next.
                If randomplayers.CheckState = CheckState.Checked Then
                    If RepeatCB3.CheckState = CheckState.Checked Then
                        TCount3.Text = ChordsDJList3.Items.Count
                        ' This is a string comparison. An empty list gives "0", which is not
                        ' greater, so nothing is loaded and the player stays stopped until a later
                        ' tick checks again.
                        If TCount3.Text > "0" Then
                            Pause3.Visible = True
                            playselec3.Visible = False
                            If My.Forms.Player3.Visible = True Then
                                matchPlayersIcons()
                            End If
                            cmplayer3.settings.volume = TrackBar3.Value
                            cmplayer3.URL = ChordsDJList3.SelectedItem
                            ' Timer3 is already running, so Start leaves it running; Timer9 is
                            ' started along with the new track.
                            Timer3.Start()
                            Timer9.Start()
                            Exit Sub
                        End If
                    Else
                        Timer3.Stop()
                        Timer9.Stop()
                        randomplyer()
                    End If
                ElseIf randomItems.CheckState = CheckState.Checked Then
                    Timer3.Stop()
                    Timer9.Stop()
                    player3()
                    Pause3.Visible = True
                    playselec3.Visible = False
                    If My.Forms.Player3.Visible = True Then
                        matchPlayersIcons()
                    End If

                Else
                    ' Photo mode takes precedence over RepeatCB3. Both of its paths exit the tick,
                    ' so repeat is not consulted while photo functions are on.
                    If PhotoFunctionsCheckBox.CheckState = CheckState.Checked Then
                        ' If the search text is empty, the list advances to the next item as
                        ' usual.
                        If SoundFindCheckBox.CheckState = CheckState.Checked And SoundFind1.Text <> "" Then
                            If SoundFind1.Text <> "" Then
                                If SoundFindCheckBox.CheckState = CheckState.Checked Then
                                    ' The saved search result decides the jump. A searchSaver2 of
                                    ' 0 selects the item after searchSavePrev1; for example,
                                    ' searchSavePrev1 = 6 selects index 7. Any other value selects
                                    ' that index directly, so 3 plays the fourth item.
                                    If CInt(My.Settings.searchSaver2) = 0 Then
                                        ChordsDJList3.SelectedIndex = CInt(My.Settings.searchSavePrev1) + 1
                                        cmplayer3.settings.volume = TrackBar3.Value
                                        cmplayer3.URL = ChordsDJList3.SelectedItem
                                        Timer9.Start()
                                        SelectionRunning.Text = ChordsDJList3.SelectedItem
                                        indexingNum1.Text = ChordsDJList3.SelectedIndex + 1
                                        ' Unchecking SoundFindCheckBox makes the jump one-shot, so
                                        ' the next stop goes back to plain next-item.
                                        SoundFindCheckBox.CheckState = CheckState.Unchecked
                                        Pause3.Visible = True
                                        playselec3.Visible = False
                                        If My.Forms.Player3.Visible = True Then
                                            matchPlayersIcons()
                                        End If
                                    Else
                                        ChordsDJList3.SelectedIndex = CInt(My.Settings.searchSaver2)
                                        cmplayer3.settings.volume = TrackBar3.Value
                                        cmplayer3.URL = ChordsDJList3.SelectedItem
                                        Timer9.Start()
                                        SelectionRunning.Text = ChordsDJList3.SelectedItem
                                        indexingNum1.Text = ChordsDJList3.SelectedIndex + 1
                                        SoundFindCheckBox.CheckState = CheckState.Unchecked
                                        Pause3.Visible = True
                                        playselec3.Visible = False
                                        If My.Forms.Player3.Visible = True Then
                                            matchPlayersIcons()
                                        End If
                                    End If
                                End If
                                ' The tick exits here so that the RepeatCB3 branch below does not
                                ' reload the track just chosen.
                                Exit Sub
                            End If
                        Else
                            ' This is the next-item advance. With nothing selected,
                            ' PresentPosition is -1, so index 0 is selected. Past the last item
                            ' the assignment throws, and the outer Catch decides what follows.
                            ChordsDJList3.SelectedIndex = PresentPosition + 1
                            cmplayer3.settings.volume = TrackBar3.Value
                            cmplayer3.URL = ChordsDJList3.SelectedItem
                            Timer9.Start()
                            SelectionRunning.Text = ChordsDJList3.SelectedItem
                            indexingNum1.Text = ChordsDJList3.SelectedIndex + 1
                            Pause3.Visible = True
                            playselec3.Visible = False
                            If My.Forms.Player3.Visible = True Then
                                matchPlayersIcons()
                            End If

                        End If
                        Exit Sub
                    End If
                    ' Repeat replays the item that is still selected, at the current TrackBar3
                    ' volume.
                    If RepeatCB3.CheckState = CheckState.Checked Then
                        TCount3.Text = ChordsDJList3.Items.Count
                        If TCount3.Text > "0" Then
                            cmplayer3.settings.volume = TrackBar3.Value
                            cmplayer3.URL = ChordsDJList3.SelectedItem
                            Timer9.Start()
                            Pause3.Visible = True
                            playselec3.Visible = False
                            If My.Forms.Player3.Visible = True Then
                                matchPlayersIcons()
                            End If
                            Exit Sub
                        End If
                    Else
                        ' This is the same next-item step as in photo mode. On a list of 5 with
                        ' index 4 selected, it tries index 5, which throws and hands control to
                        ' the Catch.
                        ChordsDJList3.SelectedIndex = PresentPosition + 1
                        cmplayer3.settings.volume = TrackBar3.Value
                        cmplayer3.URL = ChordsDJList3.SelectedItem
                        Timer9.Start()
                        SelectionRunning.Text = ChordsDJList3.SelectedItem
                        indexingNum1.Text = ChordsDJList3.SelectedIndex + 1
                        Pause3.Visible = True
                        playselec3.Visible = False
                        If My.Forms.Player3.Visible = True Then
                            matchPlayersIcons()
                        End If
                    End If
                End If
            End If
        Catch
            ' This Catch is reached when any step above throws, for example selecting one past the
            ' last item. With repeat on, the selected item is replayed just as in the main path.
            If RepeatCB3.Checked Then
                TCount3.Text = ChordsDJList3.Items.Count
                If TCount3.Text > "0" Then
                    cmplayer3.settings.volume = TrackBar3.Value
                    cmplayer3.URL = ChordsDJList3.SelectedItem
                    Timer9.Start()
                    Pause3.Visible = True
                    playselec3.Visible = False
                    If My.Forms.Player3.Visible = True Then
                        matchPlayersIcons()
                    End If
                End If
            Else
                ' A failed SelectedIndex assignment leaves the old selection in place, so this
                ' re-reads the position of the item that just ended.
                Dim PresentPosition As Integer
                PresentPosition = ChordsDJList3.SelectedIndex
                ' End-of-list precedence: AutomaticDJ hands off to player4, then random players,
                ' then random items. Only if none of these is on does it try the next index.
                If AutomaticDJ.CheckState = CheckState.Checked Then
                    Timer3.Stop()
                    Timer9.Stop()
                    player4()
                ElseIf randomplayers.CheckState = CheckState.Checked Then
                    Timer3.Stop()
                    Timer9.Stop()
                    randomplyer()
                ElseIf randomItems.CheckState = CheckState.Checked Then

                    Timer3.Stop()
                    Timer9.Stop()
                    player3()
                    Pause3.Visible = True
                    playselec3.Visible = False
                    If My.Forms.Player3.Visible = True Then
                        matchPlayersIcons()
                    End If
                ElseIf PresentPosition + 1 < TCount3.Text Then
                    ChordsDJList3.SelectedIndex = PresentPosition + 1
                    cmplayer3.settings.volume = TrackBar3.Value
                    cmplayer3.URL = ChordsDJList3.SelectedItem
                    Timer9.Start()
                    Pause3.Visible = True
                    playselec3.Visible = False
                    If My.Forms.Player3.Visible = True Then
                        matchPlayersIcons()
                    End If

                Else
                    ' At the end of the list with no hand-off, both timers stop, so nothing polls
                    ' this player until Timer3 is started again.
                    Timer3.Stop()
                    Timer9.Stop()
                    If My.Forms.Player3.Visible = True Then
                        matchPlayersIcons()
                    End If
                End If
            End If
        End Try
    End Sub

End Class
