' Runs on every Timer2 tick to drive the second player. It first checks any armed photo, song and
' index triggers against what is currently selected, then picks and starts the next item once
' cmplayer2 has stopped. All state lives in form controls: checkboxes act as flags, text boxes
' hold targets and counts, and ChordsDJList2's selection is the playing position that both stages
' read. Because the triggers run before the advance, they compare against the item chosen before
' this tick moves on. A trigger that clears SoundFindCheckBox also cancels the sound-find jump
' later in the same tick. Option Compare Text makes every string comparison in this file
' case-insensitive.
Option Compare Text

Imports System
Imports WMPLib
Imports System.Security
Imports System.Security.Permissions
Imports System.Linq
Imports AxShockwaveFlashObjects
Imports AxWMPLib
Imports System.Net.Mail
Imports PELNELIA.PlayerIO
Imports System.Math


Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Four Try blocks run in order. The first three swallow any exception, so a failing stage
    ''' never stops the next one. The last block uses its Catch as a second route for choosing what
    ''' plays next.
    ''' </summary>
    Public Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick


        Try
            ' Called on every tick while the Player2 form is shown, and again after each playback
            ' change below.
            If My.Forms.Player2.Visible = True Then
                matchPlayersIcons()
            End If
            If PhotoFunctionsCheckBox.CheckState = CheckState.Checked Then
                If PchkActivatebox1.CheckState = CheckState.Checked Then
                    ' Each checked PlayerFS box copies the selection of its own list: FS1 maps to
                    ' PictureListBox9 and so on up to FS8 and PictureListBox16. Later checks
                    ' overwrite earlier ones, so with PlayerFS2 and PlayerFS5 both checked the
                    ' text ends up as PictureListBox13's item.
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
                    ' A case-insensitive match of the displayed photo against the saved target
                    ' fires the trigger. The search runs and the activation box is cleared at
                    ' once, so the trigger fires only once unless something re-arms it.
                    If CurrentFotoDisplaying.Text = PictureTransitSaver.Text Then
                        fotosearching1()
                        PchkActivatebox1.CheckState = CheckState.Unchecked
                        ' With repeat on, the trigger is re-armed for the next match and only the
                        ' e-mail option is cleared. Without repeat, the whole set of scheduled
                        ' option checkboxes is cleared, so no other option stays pending after a
                        ' one-shot trigger.
                        If AutomaticSProgRepeat.CheckState = CheckState.Checked Then
                            PchkActivatebox1.CheckState = CheckState.Checked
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
                    ' This runs whether or not the target matched. With repeat on, the first
                    ' activation box is forced back on and the e-mail option forced off on every
                    ' tick.
                    If AutomaticSProgRepeat.CheckState = CheckState.Checked Then
                        emailOption.CheckState = CheckState.Unchecked
                        PchkActivatebox1.CheckState = CheckState.Checked
                    End If
                End If
                ' The second photo trigger uses the same PlayerFS-to-list mapping but matches
                ' against PictureTransitSaver2. It shares CurrentFotoDisplaying with the first
                ' trigger, so both compare the same photo in the same tick.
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
                    ' As with the first box, repeat re-arms the second activation box on every
                    ' tick, not only after a match.
                    If AutomaticSProgRepeat.CheckState = CheckState.Checked Then
                        emailOption.CheckState = CheckState.Unchecked
                        PchkActivatebox2.CheckState = CheckState.Checked
                    End If

                End If
            End If

        Catch ex As Exception

        End Try

        Try
            ' Song triggers read ChordsDJList2's selection rather than the picture lists, and they
            ' run only while SongFunctionsCheckBox is checked.
            If SongFunctionsCheckBox.CheckState = CheckState.Checked Then
                ' And evaluates both operands; the trigger needs both its activation box and the
                ' PlayerSs2 selector. indexingNum1 shows a 1-based position: SelectedIndex 4 shows
                ' 5, and an unselected list (-1) shows 0.
                If schkActivatebox1.CheckState = CheckState.Checked And PlayerSs2.CheckState = CheckState.Checked Then


                    SelectionRunning.Text = ChordsDJList2.SelectedItem
                    indexingNum1.Text = ChordsDJList2.SelectedIndex + 1
                    ' Fires when the running item's text equals SongTransitSaver, ignoring case.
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

                        ' Unlike the photo triggers, this re-arm sits inside the match branch, so
                        ' on a tick with no match the box keeps whatever state it had.
                        If AutomaticSProgRepeat.CheckState = CheckState.Checked Then
                            emailOption.CheckState = CheckState.Unchecked
                            schkActivatebox1.CheckState = CheckState.Checked
                        End If

                    End If
                End If


                ' The second song trigger is gated by PlayerSF2b and matched against
                ' SongTransitSaver2. SelectionRunDummy receives the same item as SelectionRunning.
                If schkActivatebox2.CheckState = CheckState.Checked And PlayerSF2b.CheckState = CheckState.Checked Then

                    SelectionRunning.Text = ChordsDJList2.SelectedItem
                    SelectionRunDummy.Text = ChordsDJList2.SelectedItem
                    indexingNum1.Text = ChordsDJList2.SelectedIndex + 1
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
                    ' This re-arm follows AutomaticSProgRepeat2 and runs on every tick while the
                    ' trigger is armed. The clear-or-keep decision on a match above still follows
                    ' AutomaticSProgRepeat, so either repeat box keeps the trigger alive.
                    If AutomaticSProgRepeat2.CheckState = CheckState.Checked Then
                        emailOption.CheckState = CheckState.Unchecked
                        schkActivatebox2.CheckState = CheckState.Checked
                    End If
                End If
            End If
        Catch ex As Exception

        End Try


        Try
            ' Index triggers match the 1-based position of the selection rather than its text, and
            ' they run only while IndexSongFunctionsCheckbox is checked.
            If IndexSongFunctionsCheckbox.CheckState = CheckState.Checked Then

                If IndexChkActivateBox1.CheckState = CheckState.Checked And PlayerIS2.CheckState = CheckState.Checked Then


                    SelectionRunning.Text = ChordsDJList2.SelectedItem
                    ' CurrentIndex1 shows the position being compared, for example 3 when the
                    ' third item is selected.
                    CurrentIndex1.Text = ChordsDJList2.SelectedIndex + 1
                    ' An Integer is compared with text here, so VB converts indexBox1.Text to a
                    ' number. For example, the third item selected matches "3". Empty or
                    ' non-numeric text is skipped without a comparison, so this trigger cannot
                    ' fire.
                    If IsNumeric(indexBox1.Text) AndAlso ChordsDJList2.SelectedIndex + 1 = indexBox1.Text Then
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
                ' This second index trigger requires PlayerIS2b, and CurrentIndex2 shows its
                ' compared position.
                If IndexChkActivateBox2.CheckState = CheckState.Checked And PlayerIS2b.CheckState = CheckState.Checked Then

                    SelectionRunning.Text = ChordsDJList2.SelectedItem
                    CurrentIndex2.Text = ChordsDJList2.SelectedIndex + 1
                    ' Here indexBox2.Text is converted to a number directly. Text that cannot be
                    ' converted throws, and the empty Catch below ends this block for the tick. A
                    ' numeric match, such as "3" with the third item selected, fires the trigger
                    ' as above.
                    If ChordsDJList2.SelectedIndex + 1 = indexBox2.Text Then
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

                        ' After a match, either repeat box leaves the trigger armed:
                        ' AutomaticSProgRepeat at the decision above, or AutomaticSProgRepeat2
                        ' here.
                        If AutomaticSProgRepeat2.CheckState = CheckState.Checked Then
                            IndexChkActivateBox2.CheckState = CheckState.Checked
                            emailOption.CheckState = CheckState.Unchecked
                        End If

                    End If
                End If
            End If
        Catch ex As Exception

        End Try

        Try
            ' Captured before any branch changes the selection, so both the normal step and the
            ' Catch path advance from the item that just finished. The value is -1 when nothing is
            ' selected, which makes the next index 0, the first item.
            Dim filenumber As Integer = ChordsDJList2.SelectedIndex
            ' Advancing happens only once the player reports Stopped; while it is playing or
            ' paused, this block does nothing further. TCount2 is refreshed with the list size,
            ' and the play button is shown with pause hidden until a branch below starts an item.
            If cmplayer2.playState = WMPLib.WMPPlayState.wmppsStopped Then
                Dim count As Integer = ChordsDJList2.Items.Count
                TCount2.Text = count
                PicQuick2.BackgroundImage = My.Resources.photo
                playselec2.Visible = True
                Pause2.Visible = False
                Try
                    ' Random items are checked before every other mode. Both timers stop, so this
                    ' handler gets no further ticks until Timer2 is restarted, and player2 takes
                    ' over.
                    If randomItems.CheckState = CheckState.Checked Then
                        Timer2.Stop()
                        Timer8.Stop()
                        player2()

                        Pause2.Visible = True
                        playselec2.Visible = False
                        If My.Forms.Player2.Visible = True Then
                            matchPlayersIcons()
                        End If
                        ' player2 itself hands off to a random player when random players is on,
                        ' so the tick ends here and the hand-off runs once.
                        Exit Sub
                    End If
                Catch ex As Exception

                End Try
                ' Random players with repeat replays the current selection by assigning the same
                ' URL again, but only when the list has items. Without repeat, control passes to
                ' randomplyer with both timers stopped.
                If randomplayers.CheckState = CheckState.Checked Then

                    If RepeatCB2.CheckState = CheckState.Checked Then
                        TCount2.Text = ChordsDJList2.Items.Count
                        ' This is a string comparison: "12" > "0" holds because "1" sorts after
                        ' "0". For any item count, only "0" fails, so this acts as a
                        ' non-empty-list test.
                        If TCount2.Text > "0" Then

                            Pause2.Visible = True
                            playselec2.Visible = False
                            If My.Forms.Player2.Visible = True Then
                                matchPlayersIcons()
                            End If

                            ' The volume is taken from TrackBar2 before the URL is assigned, so
                            ' the restarted item plays at the slider's level.
                            cmplayer2.settings.volume = TrackBar2.Value
                            cmplayer2.URL = ChordsDJList2.SelectedItem
                            Timer2.Start()
                            Timer8.Start()
                        End If
                    Else
                        Timer2.Stop()
                        Timer8.Stop()
                        randomplyer()
                    End If
                Else


                    If randomItems.CheckState = CheckState.Checked Then
                        Timer2.Stop()
                        Timer8.Stop()
                        player2()
                        Pause2.Visible = True
                        playselec2.Visible = False
                        If My.Forms.Player2.Visible = True Then
                            matchPlayersIcons()
                        End If
                    Else


                        ' In photo-functions mode, a pending sound-find jump replaces the normal
                        ' step to the next item.
                        If PhotoFunctionsCheckBox.CheckState = CheckState.Checked Then


                            ' With SoundFind1 empty the list advances to the next item as
                            ' usual.
                            If SoundFindCheckBox.CheckState = CheckState.Checked And SoundFind1.Text <> "" Then

                                If SoundFind1.Text <> "" Then


                                    If SoundFindCheckBox.CheckState = CheckState.Checked Then


                                        ' When searchSaver2 is 0, the jump lands one past
                                        ' searchSavePrev1; for example, a stored 4 selects index
                                        ' 5, the sixth item.
                                        If CInt(My.Settings.searchSaver2) = 0 Then
                                            ChordsDJList2.SelectedIndex = CInt(My.Settings.searchSavePrev1) + 1
                                            cmplayer2.settings.volume = TrackBar2.Value
                                            cmplayer2.URL = ChordsDJList2.SelectedItem
                                            Timer8.Start()
                                            SelectionRunning.Text = ChordsDJList2.SelectedItem
                                            indexingNum1.Text = ChordsDJList2.SelectedIndex + 1
                                            ' Unchecking the box makes the jump one-shot, so the
                                            ' next stop takes the normal next-item step.
                                            SoundFindCheckBox.CheckState = CheckState.Unchecked

                                            Pause2.Visible = True
                                            playselec2.Visible = False
                                            If My.Forms.Player2.Visible = True Then
                                                matchPlayersIcons()
                                            End If

                                        Else
                                            ' Any other stored value is the target index itself;
                                            ' for example, 7 selects the eighth item. This path
                                            ' does not reapply the volume, so the player keeps its
                                            ' current level.
                                            ChordsDJList2.SelectedIndex = CInt(My.Settings.searchSaver2)

                                            cmplayer2.URL = ChordsDJList2.SelectedItem
                                            Timer8.Start()
                                            SelectionRunning.Text = ChordsDJList2.SelectedItem
                                            indexingNum1.Text = ChordsDJList2.SelectedIndex + 1
                                            SoundFindCheckBox.CheckState = CheckState.Unchecked

                                            Pause2.Visible = True
                                            playselec2.Visible = False
                                            If My.Forms.Player2.Visible = True Then
                                                matchPlayersIcons()
                                            End If
                                        End If
                                    End If
                                End If

                            Else

                                ' This is the normal step to one past the finished item. On the
                                ' last item the new index equals Items.Count, so the ListBox
                                ' rejects it with ArgumentOutOfRangeException and the outer Catch
                                ' decides what happens at the end of the list.
                                ChordsDJList2.SelectedIndex = filenumber + 1
                                cmplayer2.settings.volume = TrackBar2.Value
                                cmplayer2.URL = ChordsDJList2.SelectedItem
                                Timer8.Start()
                                SelectionRunning.Text = ChordsDJList2.SelectedItem
                                indexingNum1.Text = ChordsDJList2.SelectedIndex + 1

                                Pause2.Visible = True
                                playselec2.Visible = False
                                If My.Forms.Player2.Visible = True Then
                                    matchPlayersIcons()
                                End If

                            End If
                        Else


                            ' Outside photo-functions mode, repeat restarts the same selected
                            ' item, provided the list is not empty.
                            If RepeatCB2.CheckState = CheckState.Checked Then
                                TCount2.Text = ChordsDJList2.Items.Count
                                If TCount2.Text > "0" Then


                                    cmplayer2.settings.volume = TrackBar2.Value
                                    cmplayer2.URL = ChordsDJList2.SelectedItem
                                    Timer8.Start()

                                    Pause2.Visible = True
                                    playselec2.Visible = False
                                    If My.Forms.Player2.Visible = True Then
                                        matchPlayersIcons()
                                    End If

                                End If

                            Else
                                ' Without repeat, the next item is selected and played. The same
                                ' end-of-list rejection hands control to the Catch.
                                ChordsDJList2.SelectedIndex = filenumber + 1
                                cmplayer2.settings.volume = TrackBar2.Value
                                cmplayer2.URL = ChordsDJList2.SelectedItem
                                Timer8.Start()

                                SelectionRunning.Text = ChordsDJList2.SelectedItem
                                indexingNum1.Text = ChordsDJList2.SelectedIndex + 1
                                Pause2.Visible = True
                                playselec2.Visible = False
                                If My.Forms.Player2.Visible = True Then
                                    matchPlayersIcons()
                                End If
                            End If

                        End If
                    End If
                End If
            End If

        Catch ex As Exception

            ' Runs when any step of the advance throws, for example when the step past the last
            ' item is rejected. It checks the modes in its own order: repeat first, then
            ' AutomaticDJ handing off to player3, ahead of random players and random items.
            If RepeatCB2.Checked Then
                TCount2.Text = ChordsDJList2.Items.Count
                ' This is the same string test as above, so only a count of "0" skips the replay.
                If TCount2.Text > "0" Then

                    cmplayer2.settings.volume = TrackBar2.Value
                    cmplayer2.URL = ChordsDJList2.SelectedItem
                    Timer8.Start()
                    Pause2.Visible = True
                    playselec2.Visible = False
                    If My.Forms.Player2.Visible = True Then
                        matchPlayersIcons()
                    End If
                End If
            Else

                ' SelectedIndex is read again. When the step past the end was rejected, the
                ' selection was left unchanged, so this is still the finished item.
                Dim filenumber As Integer = ChordsDJList2.SelectedIndex

                If AutomaticDJ.CheckState = CheckState.Checked Then
                    Timer2.Stop()
                    Timer8.Stop()
                    player3()
                Else


                    If randomplayers.CheckState = CheckState.Checked Then
                        Timer2.Stop()
                        Timer8.Stop()
                        randomplyer()
                    Else
                        If randomItems.CheckState = CheckState.Checked Then
                            Timer2.Stop()
                            Timer8.Stop()
                            player2()
                            Pause2.Visible = True
                            playselec2.Visible = False
                            If My.Forms.Player2.Visible = True Then
                                matchPlayersIcons()
                            End If

                        Else

                            ' Comparing an Integer with text converts TCount2.Text, normally the
                            ' count stored when the stop was detected, to a number. With 10 items
                            ' and index 8 finished, 9 < 10 holds and the last item plays. With
                            ' index 9 finished, 10 < 10 fails and the else branch runs.
                            If filenumber + 1 < TCount2.Text Then

                                Me.ChordsDJList2.SelectedIndex = filenumber + 1

                                cmplayer2.settings.volume = TrackBar2.Value
                                cmplayer2.URL = ChordsDJList2.SelectedItem
                                Timer8.Start()

                                Pause2.Visible = True
                                playselec2.Visible = False
                                If My.Forms.Player2.Visible = True Then
                                    matchPlayersIcons()
                                End If
                            Else

                                ' At the end of the list both timers stop. With Timer2 stopped,
                                ' this handler gets no further ticks, and nothing more plays until
                                ' Timer2 is started again.
                                Timer2.Stop()
                                Timer8.Stop()
                                If My.Forms.Player2.Visible = True Then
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
