' Drives player 4 on each Timer4 tick: it checks whether the item now selected in ChordsDJList4,
' or in the chosen picture list, matches a trigger the user set, and runs the matching search
' routine. Once cmplayer4 has stopped, it chooses and loads the next item. Option Compare Text
' makes every string comparison here ignore case, including the trigger matches and the TCount4
' checks. The tick body is split into four separate Try blocks, so an exception in one trigger
' group does not stop the later groups or the advance step from running. Timer4 keeps ticking
' until a branch stops it.
Option Compare Text
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs four stages in order: picture triggers, song-name triggers, song-position triggers,
    ''' then playback advance. The first three only read selections and flip checkboxes. Only the
    ''' last stage changes ChordsDJList4's selection or cmplayer4's URL, and only while cmplayer4
    ''' reports stopped.
    ''' </summary>
    Public Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        Try

            ' Player 4's icons are refreshed at the start of every tick while that form is shown,
            ' before any trigger state changes.
            If (My.Forms.Player4.Visible = True) Then
                matchPlayersIcons()
            End If

            ' Picture triggers run only while photo functions are enabled. Each of the two
            ' activation boxes is checked independently, so both can fire on the same tick.
            If PhotoFunctionsCheckBox.CheckState = CheckState.Checked Then
                ' The PlayerFS boxes are tested in order, and each checked one overwrites
                ' CurrentFotoDisplaying. With several checked, the highest-numbered one wins. For
                ' example, PlayerFS2 and PlayerFS5 both checked leaves PictureListBox13's
                ' selection.
                If PchkActivatebox1.CheckState = CheckState.Checked Then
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


                    ' The match ignores case because of Option Compare Text. On a match,
                    ' fotosearching1 runs once and the activation box is cleared, so the same
                    ' picture does not fire again on the next tick.
                    If CurrentFotoDisplaying.Text = PictureTransitSaver.Text Then
                        fotosearching1()
                        PchkActivatebox1.CheckState = CheckState.Unchecked
                        ' With automatic repeat on, the trigger is re-armed and only the email
                        ' option is cleared. Without it, every scheduled option checkbox is
                        ' cleared, so nothing else stays armed after this one fires.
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


                    ' This sits outside the match test. While automatic repeat is on, it runs on
                    ' every tick that box 1 is armed, so the email option stays cleared the whole
                    ' time.
                    If AutomaticSProgRepeat.CheckState = CheckState.Checked Then
                        emailOption.CheckState = CheckState.Unchecked
                        PchkActivatebox1.CheckState = CheckState.Checked
                    End If
                End If


                ' Second picture trigger. It repeats the same list selection as box 1 but compares
                ' against PictureTransitSaver2, so the two boxes can wait for different pictures.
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

                    ' As with box 1, this re-arm runs on every tick regardless of a match and uses
                    ' the same AutomaticSProgRepeat checkbox.
                    If AutomaticSProgRepeat.CheckState = CheckState.Checked Then
                        emailOption.CheckState = CheckState.Unchecked
                        PchkActivatebox2.CheckState = CheckState.Checked
                    End If
                End If
            End If

        Catch ex As Exception

        End Try
        ' Song-name triggers fire only when song functions are on and player 4's own selector for
        ' that box is checked. Both are read from ChordsDJList4.
        Try
            If SongFunctionsCheckBox.CheckState = CheckState.Checked Then
                If schkActivatebox1.CheckState = CheckState.Checked And PlayerSs4.CheckState = CheckState.Checked Then
                    SelectionRunning.Text = ChordsDJList4.SelectedItem
                    ' Shows the one-based position of the selection. SelectedIndex 0 gives 1, and
                    ' no selection (-1) gives 0.
                    indexingNum1.Text = ChordsDJList4.SelectedIndex + 1

                    ' Compared case-insensitively against the saved song text. On a match,
                    ' songsearching3 runs and the box is cleared, the same as the picture
                    ' triggers.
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
                        ' Unlike the picture triggers, this re-arm sits inside the match block, so
                        ' it runs only on the tick the trigger fired.
                        If AutomaticSProgRepeat.CheckState = CheckState.Checked Then
                            emailOption.CheckState = CheckState.Unchecked
                            schkActivatebox1.CheckState = CheckState.Checked
                        End If
                    End If
                End If
                ' The second song trigger uses PlayerSF4b as its player-4 selector and
                ' SongTransitSaver2 as its target.
                If schkActivatebox2.CheckState = CheckState.Checked And PlayerSF4b.CheckState = CheckState.Checked Then
                    SelectionRunning.Text = ChordsDJList4.SelectedItem
                    indexingNum1.Text = ChordsDJList4.SelectedIndex + 1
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
                    ' The re-arm for box 2 reads AutomaticSProgRepeat2, not AutomaticSProgRepeat.
                    ' It sits outside the match block, so it applies on every tick box 2 is armed.
                    If AutomaticSProgRepeat2.CheckState = CheckState.Checked Then
                        emailOption.CheckState = CheckState.Unchecked
                        schkActivatebox2.CheckState = CheckState.Checked
                    End If

                End If
            End If

        Catch ex As Exception

        End Try
        ' Index triggers fire on the one-based position in ChordsDJList4 rather than on item text.
        ' They share SelectionRunning with the song triggers.
        Try
            If IndexSongFunctionsCheckbox.CheckState = CheckState.Checked Then
                If IndexChkActivateBox1.CheckState = CheckState.Checked And PlayerIS4.CheckState = CheckState.Checked Then
                    SelectionRunning.Text = ChordsDJList4.SelectedItem
                    ' CurrentIndex1 gets the same one-based value used in the comparison below, so
                    ' the display and the test agree.
                    CurrentIndex1.Text = ChordsDJList4.SelectedIndex + 1
                    ' Position and box value are compared as numbers. Text in indexBox1 that is
                    ' not numeric is skipped without a comparison, so this trigger cannot fire.
                    If IsNumeric(indexBox1.Text) AndAlso ChordsDJList4.SelectedIndex + 1 = indexBox1.Text Then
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
                If IndexChkActivateBox2.CheckState = CheckState.Checked And PlayerIS4b.CheckState = CheckState.Checked Then
                    SelectionRunning.Text = ChordsDJList4.SelectedItem
                    CurrentIndex2.Text = ChordsDJList4.SelectedIndex + 1
                    ' The one-based position is compared numerically with indexBox2's text. Any
                    ' exception here is absorbed by this block's Catch and skips the rest of the
                    ' index stage.
                    If ChordsDJList4.SelectedIndex + 1 = indexBox2.Text Then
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
                        ' Inside the match block, box 2's re-arm reads AutomaticSProgRepeat2,
                        ' while the branch just above reads AutomaticSProgRepeat.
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
            ' The index is captured before any branch changes the selection, so the advance step
            ' steps from the item that just finished.
            Dim I As Integer
            I = ChordsDJList4.SelectedIndex
            ' Nothing in the advance stage happens while cmplayer4 is playing or paused. Only the
            ' stopped state picks a next item.
            If cmplayer4.playState = WMPLib.WMPPlayState.wmppsStopped Then
                Dim iCount As Integer
                ' TCount4 stores the item count as text. The checks below compare it as a string
                ' with "0", and the Catch path compares it numerically with I + 1.
                iCount = ChordsDJList4.Items.Count
                TCount4.Text = iCount
                ' The play button is shown and pause hidden first. Each branch that loads a new
                ' item flips them back, so a branch that stops leaves the stopped look in place.
                PicQuick4.BackgroundImage = My.Resources.photo
                playselec4.Visible = True
                Pause4.Visible = False
                Try
                    ' Random-item mode is tried first. If player4 throws, the bare Catch lets the
                    ' tick fall through to the mode checks below.
                    If randomItems.CheckState = CheckState.Checked Then
                        player4()

                        Pause4.Visible = True
                        playselec4.Visible = False
                        If My.Forms.Player4.Visible = True Then
                            matchPlayersIcons()
                        End If
                        ' player4 itself hands off to a random player when random players is on,
                        ' so the tick ends here and the hand-off runs once.
                        Exit Sub
                    End If
                Catch

                End Try


                ' In random-player mode with repeat on, the current selection is reloaded, so the
                ' same item plays again on player 4. Without repeat, both timers stop before
                ' randomplyer hands playback elsewhere.
                If randomplayers.CheckState = CheckState.Checked Then
                    If RepeatCB4.CheckState = CheckState.Checked Then
                        TCount4.Text = ChordsDJList4.Items.Count
                        ' This is a string comparison. A count of 3 gives "3" > "0" and proceeds,
                        ' while an empty list gives "0" and does nothing.
                        If TCount4.Text > "0" Then
                            Pause4.Visible = True
                            playselec4.Visible = False
                            If My.Forms.Player4.Visible = True Then
                                matchPlayersIcons()
                            End If
                            cmplayer4.settings.volume = TrackBar4.Value
                            cmplayer4.URL = ChordsDJList4.SelectedItem
                            Timer4.Start()
                            Timer10.Start()
                        End If
                    Else
                        Timer4.Stop()
                        Timer10.Stop()
                        randomplyer()

                    End If
                Else

                    ' With randomItems checked, this is reached only when the attempt above threw.
                    ' Both timers are stopped before player4 is called again.
                    If randomItems.CheckState = CheckState.Checked Then
                        Timer4.Stop()
                        Timer10.Stop()
                        player4()
                        Pause4.Visible = True
                        playselec4.Visible = False
                        If My.Forms.Player4.Visible = True Then
                            matchPlayersIcons()
                        End If
                    Else

                        ' While photo functions are on, this block handles the advance and then
                        ' exits. RepeatCB4 below is never consulted in that mode.
                        If PhotoFunctionsCheckBox.CheckState = CheckState.Checked Then

                            ' If SoundFind1 is empty, the list advances to the next item as
                            ' usual.
                            If SoundFindCheckBox.CheckState = CheckState.Checked And SoundFind1.Text <> "" Then

                                If SoundFind1.Text <> "" Then
                                    If SoundFindCheckBox.CheckState = CheckState.Checked Then

                                        If CInt(My.Settings.searchSaver4) = 0 Then
                                            ' A saved value of zero selects the item after the
                                            ' index stored in searchSavePrev1. Any other value is
                                            ' used directly as the index, in the branch below.
                                            ChordsDJList4.SelectedIndex = CInt(My.Settings.searchSavePrev1) + 1
                                            cmplayer4.settings.volume = TrackBar4.Value
                                            cmplayer4.URL = ChordsDJList4.SelectedItem
                                            Timer10.Start()
                                            SelectionRunning.Text = ChordsDJList4.SelectedItem
                                            indexingNum1.Text = ChordsDJList4.SelectedIndex + 1
                                            ' Clearing SoundFindCheckBox makes this jump happen
                                            ' once. The next stopped tick takes the plain
                                            ' next-item path instead.
                                            SoundFindCheckBox.CheckState = CheckState.Unchecked
                                            Pause4.Visible = True
                                            playselec4.Visible = False
                                            If My.Forms.Player4.Visible = True Then
                                                matchPlayersIcons()
                                            End If
                                        Else
                                            ChordsDJList4.SelectedIndex = My.Settings.searchSaver4
                                            cmplayer4.URL = ChordsDJList4.SelectedItem
                                            Timer10.Start()
                                            SelectionRunning.Text = ChordsDJList4.SelectedItem
                                            indexingNum1.Text = ChordsDJList4.SelectedIndex + 1
                                            SoundFindCheckBox.CheckState = CheckState.Unchecked
                                            Pause4.Visible = True
                                            playselec4.Visible = False
                                            If My.Forms.Player4.Visible = True Then
                                                matchPlayersIcons()
                                            End If
                                        End If
                                    End If

                                    Exit Sub
                                End If
                            Else
                                ChordsDJList4.SelectedIndex = I + 1
                                cmplayer4.settings.volume = TrackBar4.Value
                                cmplayer4.URL = ChordsDJList4.SelectedItem
                                Timer10.Start()
                                SelectionRunning.Text = ChordsDJList4.SelectedItem
                                indexingNum1.Text = ChordsDJList4.SelectedIndex + 1
                                Pause4.Visible = True
                                playselec4.Visible = False
                                If My.Forms.Player4.Visible = True Then
                                    matchPlayersIcons()
                                End If
                            End If
                            Exit Sub
                        End If

                        ' Repeat reloads the selection that just finished without moving it, as
                        ' long as the list is not empty.
                        If RepeatCB4.CheckState = CheckState.Checked Then
                            TCount4.Text = ChordsDJList4.Items.Count
                            If TCount4.Text > "0" Then
                                cmplayer4.settings.volume = TrackBar4.Value
                                cmplayer4.URL = ChordsDJList4.SelectedItem
                                Timer10.Start()
                                Pause4.Visible = True
                                playselec4.Visible = False
                                If My.Forms.Player4.Visible = True Then
                                    matchPlayersIcons()
                                End If
                            End If
                        Else
                            ' Same next-item step as in photo mode. Running off the end of the
                            ' list throws here and is handled by the Catch, which holds the
                            ' end-of-list rules.
                            ChordsDJList4.SelectedIndex = I + 1
                            cmplayer4.settings.volume = TrackBar4.Value
                            cmplayer4.URL = ChordsDJList4.SelectedItem
                            Timer10.Start()
                            SelectionRunning.Text = ChordsDJList4.SelectedItem
                            indexingNum1.Text = ChordsDJList4.SelectedIndex + 1
                            Pause4.Visible = True
                            playselec4.Visible = False
                            If My.Forms.Player4.Visible = True Then
                                matchPlayersIcons()
                            End If
                        End If
                    End If

                End If

                Exit Sub

            End If
        Catch
            ' Reached when the advance step throws, most often after stepping past the last item.
            ' With repeat on, the current selection is reloaded instead of stopping.
            If RepeatCB4.Checked Then
                TCount4.Text = ChordsDJList4.Items.Count
                If TCount4.Text > "0" Then
                    cmplayer4.settings.volume = TrackBar4.Value
                    cmplayer4.URL = ChordsDJList4.SelectedItem
                    Timer10.Start()
                    Pause4.Visible = True
                    playselec4.Visible = False
                    If My.Forms.Player4.Visible = True Then
                        matchPlayersIcons()
                    End If
                End If
            Else
                Dim I As Integer
                I = ChordsDJList4.SelectedIndex

                ' Automatic DJ mode hands playback to player5 once this list can no longer
                ' advance. Both of player 4's timers are stopped first, so this tick handler goes
                ' quiet.
                If AutomaticDJ.CheckState = CheckState.Checked Then
                    Timer4.Stop()
                    Timer10.Stop()
                    player5()
                Else
                    If randomplayers.CheckState = CheckState.Checked Then
                        Timer4.Stop()
                        Timer10.Stop()
                        randomplyer()

                    Else

                        If randomItems.CheckState = CheckState.Checked Then
                            Timer4.Stop()
                            Timer10.Stop()
                            player4()
                            Pause4.Visible = True
                            playselec4.Visible = False
                            If My.Forms.Player4.Visible = True Then
                                matchPlayersIcons()
                            End If

                        Else

                            ' TCount4's text is converted to a number here. With 5 items and I =
                            ' 3, 4 < 5 selects index 4. With I = 4, 5 < 5 is false, so both timers
                            ' stop and playback ends on player 4.
                            If I + 1 < TCount4.Text Then
                                ChordsDJList4.SelectedIndex = I + 1
                                cmplayer4.settings.volume = TrackBar4.Value
                                cmplayer4.URL = ChordsDJList4.SelectedItem
                                Timer10.Start()
                                Pause4.Visible = True
                                playselec4.Visible = False
                                If My.Forms.Player4.Visible = True Then
                                    matchPlayersIcons()
                                End If
                            Else
                                ' Stopping Timer4 ends these ticks until another part of the
                                ' program starts it again. The icons are refreshed so player 4's
                                ' form shows the stopped state.
                                Timer4.Stop()
                                Timer10.Stop()
                                If My.Forms.Player4.Visible = True Then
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
