' Drives player eight's automation on each Timer14 tick, all through the states of controls on the
' shared form. First it checks the photo, song and index triggers. Each armed trigger compares the
' current selection with a saved value and, on a match, runs its search routine. It then either
' re-arms itself or clears every action option. When the player has stopped, the tick picks what
' plays next: random items, random players, a saved sound-find position, a repeat of the current
' item, or the next item in the list. Each stage has its own Try, so a failure in one stage does
' not skip the ones after it, and most failures are silently absorbed.
Option Compare Text
Option Strict Off
Option Explicit On
Imports System
Imports Microsoft.VisualBasic
Imports System.Drawing.Printing
Imports Microsoft.Win32
Imports System.Data.OleDb
Imports AxWMPLib
Imports WMPLib
Imports System.Xml.XPath
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Every stage reads its settings fresh from checkbox states on each tick. Turning an option on
    ''' or off therefore takes effect on the very next tick, with no other wiring.
    ''' </summary>
    Sub Timer14_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer14.Tick
        Try
            ' Keeps the player icons in step with the player state on every tick while player
            ' eight's panel is visible, before any trigger or advance logic runs.
            If PlayerOcho.Visible = True Then
                matchPlayersIcons()
            End If

            ' Photo triggers only run while the photo functions box is checked. Each trigger below
            ' is armed by its own activate box.
            If PhotoFunctionsCheckBox.CheckState = CheckState.Checked Then
                If PchkActivatebox1.CheckState = CheckState.Checked Then
                    ' The PlayerFS boxes choose which picture list supplies the current item. They
                    ' are tested in order 1 to 8, so when several are checked the highest-numbered
                    ' one wins. With none checked, CurrentFotoDisplaying keeps whatever text an
                    ' earlier tick left in it.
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
                    ' The trigger fires when the displayed item equals the saved text. For
                    ' example, if PictureTransitSaver holds the same entry that PictureListBox9
                    ' has selected while PlayerFS1 is checked, fotosearching1 runs on this tick.
                    If CurrentFotoDisplaying.Text = PictureTransitSaver.Text Then
                        fotosearching1()
                        ' Unchecking the activate box makes the trigger one-shot. It stays off
                        ' unless the repeat option re-arms it straight away.
                        PchkActivatebox1.CheckState = CheckState.Unchecked
                        If AutomaticSProgRepeat.CheckState = CheckState.Checked = True Then
                            PchkActivatebox1.CheckState = CheckState.Checked
                            emailOption.CheckState = CheckState.Unchecked
                        Else
                            ' Without repeat, firing switches off every action option in the list
                            ' below, so none of them carries over into later ticks.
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
                    ' This check sits outside the match test, so it runs on every tick while the
                    ' trigger is armed. With repeat on, the trigger can never stay unchecked, and
                    ' emailOption is cleared on every such tick.
                    If AutomaticSProgRepeat.CheckState = CheckState.Checked Then
                        emailOption.CheckState = CheckState.Unchecked
                        PchkActivatebox1.CheckState = CheckState.Checked
                    End If
                End If

                ' Works like the first photo trigger but compares against PictureTransitSaver2.
                ' Both triggers read the same picture list selection, and both call
                ' fotosearching1.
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
                        If AutomaticSProgRepeat.CheckState = CheckState.Checked = True Then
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

        'SONG FUNCTION
        Try
            ' Song triggers only look at ChordsDJList8, and each one also needs PlayerSF8b
            ' checked.
            If SongFunctionsCheckBox.CheckState = CheckState.Checked Then
                ' The plain And evaluates both checkbox states. This is harmless here because both
                ' sides are simple property reads.
                If schkActivatebox1.CheckState = CheckState.Checked And PlayerSF8b.CheckState = CheckState.Checked Then
                    SelectionRunning.Text = ChordsDJList8.SelectedItem
                    ' Under Option Strict Off the 1-based position is stored as text. With no
                    ' selection, SelectedIndex is -1, so the label shows 0.
                    indexingNum1.Text = ChordsDJList8.SelectedIndex + 1

                    ' A match means the playing selection equals the saved song text. Once
                    ' matched, songsearching3 runs once and the trigger is disarmed.
                    If SelectionRunning.Text = SongTransitSaver.Text Then
                        songsearching3()
                        schkActivatebox1.CheckState = CheckState.Unchecked
                        If AutomaticSProgRepeat.CheckState = CheckState.Checked = True Then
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
                        ' it only happens on a tick where the trigger has fired.
                        If AutomaticSProgRepeat.CheckState = CheckState.Checked Then
                            emailOption.CheckState = CheckState.Unchecked
                            schkActivatebox1.CheckState = CheckState.Checked
                        End If

                    End If

                End If


                ' The second song trigger reads the same list and the same PlayerSF8b box, but
                ' compares against SongTransitSaver2.
                If schkActivatebox2.CheckState = CheckState.Checked And PlayerSF8b.CheckState = CheckState.Checked Then
                    SelectionRunning.Text = ChordsDJList8.SelectedItem
                    indexingNum1.Text = ChordsDJList8.SelectedIndex + 1
                    If SelectionRunning.Text = SongTransitSaver2.Text Then
                        songsearching3()
                        schkActivatebox2.CheckState = CheckState.Unchecked
                        If AutomaticSProgRepeat.CheckState = CheckState.Checked = True Then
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

                    ' This check sits outside the match test and reads AutomaticSProgRepeat2. With
                    ' that box checked, trigger two is re-armed and emailOption cleared on every
                    ' tick. The re-arm inside the match block reads AutomaticSProgRepeat instead.
                    If AutomaticSProgRepeat2.CheckState = CheckState.Checked Then
                        emailOption.CheckState = CheckState.Unchecked
                        schkActivatebox2.CheckState = CheckState.Checked
                    End If

                End If


            End If
        Catch ex As Exception

        End Try
        'INDEX SONG FUNCTION
        Try
            ' Index triggers compare the list position rather than the item text, so they fire on
            ' the nth entry whatever it contains.
            If IndexSongFunctionsCheckbox.CheckState = CheckState.Checked Then
                If IndexChkActivateBox1.CheckState = CheckState.Checked And PlayerIS8.CheckState = CheckState.Checked Then
                    SelectionRunning.Text = ChordsDJList8.SelectedItem
                    ' CurrentIndex1 shows the 1-based position, matching the numbering the user
                    ' types into indexBox1.
                    CurrentIndex1.Text = ChordsDJList8.SelectedIndex + 1

                    ' Under Option Strict Off the text is converted to a number for this
                    ' comparison. indexBox1 holding "3" matches when the third item (SelectedIndex
                    ' 2) is selected. Empty or non-numeric text is skipped without a comparison,
                    ' so this trigger cannot fire.
                    If IsNumeric(indexBox1.Text) AndAlso ChordsDJList8.SelectedIndex + 1 = indexBox1.Text Then
                        indexsearching1()
                        IndexChkActivateBox1.CheckState = CheckState.Unchecked
                        If AutomaticSProgRepeat.CheckState = CheckState.Checked = True Then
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


                ' The second index trigger needs PlayerIS8b, not PlayerIS8, and compares against
                ' indexBox2.
                If IndexChkActivateBox2.CheckState = CheckState.Checked And PlayerIS8b.CheckState = CheckState.Checked Then
                    SelectionRunning.Text = ChordsDJList8.SelectedItem
                    CurrentIndex2.Text = ChordsDJList8.SelectedIndex + 1
                    ' There is no IsNumeric guard here. If indexBox2 holds non-numeric text,
                    ' converting it throws InvalidCastException, and the section's Catch absorbs
                    ' it, which skips the rest of this section for that tick. With no selection,
                    ' -1 + 1 gives 0, so a box holding 0 would match.
                    If ChordsDJList8.SelectedIndex + 1 = indexBox2.Text Then
                        indexsearching1()
                        IndexChkActivateBox2.CheckState = CheckState.Unchecked
                        If AutomaticSProgRepeat.CheckState = CheckState.Checked = True Then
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

                        ' This re-arm reads AutomaticSProgRepeat2 and only runs after a match,
                        ' whereas the branch above it reads AutomaticSProgRepeat.
                        If AutomaticSProgRepeat2.CheckState = CheckState.Checked Then
                            emailOption.CheckState = CheckState.Unchecked
                            IndexChkActivateBox2.CheckState = CheckState.Checked
                        End If

                    End If

                End If
            End If
        Catch ex As Exception

        End Try
        ' Auto-advance stage. Every branch below acts only once the player has stopped, and the
        ' outer Catch turns exceptions into end-of-list handling.
        Try

            Dim B As Integer
            ' B holds the selection captured before any branch changes it. The sequential advance
            ' moves to B + 1.
            B = ChordsDJList8.SelectedIndex
            ' The advance only happens when playState is stopped. While playing or paused, the
            ' rest of this stage does nothing.
            If cmplayer8.playState = WMPPlayState.wmppsStopped Then
                Dim f As Integer
                f = ChordsDJList8.Items.Count
                ' The item count is stored in TCount8 as text. The outer Catch later compares
                ' positions against this value.
                TCount8.Text = f
                PicQuick8.BackgroundImage = My.Resources.Resources.photo

                ' The play button is shown first. Each branch that starts playback swaps the
                ' buttons back.
                playselec8.Visible = True
                Pause8.Visible = False
                ' This inner Try means an exception from player8 or from the icon update falls
                ' through to the branch chain below instead of reaching the outer Catch.
                Try
                    If randomItems.CheckState = CheckState.Checked Then
                        player8()
                        Pause8.Visible = True
                        playselec8.Visible = False
                        If PlayerOcho.Visible = True Then
                            matchPlayersIcons()
                        End If
                        Exit Sub
                    End If
                Catch
                End Try

                ' Random players takes precedence over every other mode here. Both of its paths
                ' end with Exit Sub.
                If randomplayers.CheckState = CheckState.Checked Then
                    If RepeatCB8.CheckState = CheckState.Checked = True Then
                        TCount8.Text = ChordsDJList8.Items.Count
                        ' This is a string comparison under Option Compare Text. "0" is not
                        ' greater than "0", while "3" or "12" are, because their first character
                        ' sorts after '0'. In effect it tests that the list is not empty.
                        If TCount8.Text > "0" Then

                            Pause8.Visible = True
                            playselec8.Visible = False
                            If PlayerOcho.Visible = True Then
                                matchPlayersIcons()
                            End If
                            cmplayer8.settings.volume = TrackBar8.Value
                            ' The selection was not moved, so the item that just finished is
                            ' loaded again and both timers keep running.
                            cmplayer8.URL = ChordsDJList8.SelectedItem
                            Timer14.Start()
                            Timer20.Start()
                        End If
                    Else
                        ' Without repeat, the timers are stopped before randomplyer takes over, so
                        ' this tick logic does not run alongside it.
                        Timer14.Stop()
                        Timer20.Stop()
                        randomplyer()
                    End If
                    Exit Sub
                ElseIf randomItems.CheckState = CheckState.Checked Then
                    Timer14.Stop()
                    Timer20.Stop()
                    player8()
                    Pause8.Visible = True
                    playselec8.Visible = False
                    If PlayerOcho.Visible = True Then
                        matchPlayersIcons()
                    End If
                ElseIf PhotoFunctionsCheckBox.CheckState = CheckState.Checked Then
                    ' Sound-find only applies inside photo mode, and only when the box is checked
                    ' and SoundFind1 has text. Otherwise the plain advance in the Else branch
                    ' runs.
                    If SoundFindCheckBox.CheckState = CheckState.Checked And SoundFind1.Text <> "" Then

                        ' With SoundFind1 empty the plain advance below runs instead.
                        If SoundFind1.Text <> "" Then
                            If SoundFindCheckBox.CheckState = CheckState.Checked Then
                                ' When the saved setting converts to 0, the item after
                                ' searchSavePrev1 is selected. For example, a saved 3 selects
                                ' index 4, the fifth entry. Otherwise searchSaver8 itself is used
                                ' as the index. A non-numeric setting makes CInt throw, which
                                ' sends control to the outer Catch.
                                If CInt(My.Settings.searchSaver8) = 0 Then
                                    ChordsDJList8.SelectedIndex = CInt(My.Settings.searchSavePrev1) + 1
                                    cmplayer8.settings.volume = TrackBar8.Value
                                    cmplayer8.URL = ChordsDJList8.SelectedItem
                                    Timer20.Start()


                                    SelectionRunning.Text = ChordsDJList8.SelectedItem
                                    indexingNum1.Text = ChordsDJList8.SelectedIndex + 1
                                    ' Unchecking SoundFindCheckBox makes the jump one-shot, so the
                                    ' next stop goes back to normal advancing.
                                    SoundFindCheckBox.CheckState = CheckState.Unchecked
                                    Pause8.Visible = True
                                    playselec8.Visible = False
                                    If PlayerOcho.Visible = True Then
                                        matchPlayersIcons()
                                    End If
                                Else

                                    ' This branch does not reapply TrackBar8.Value, so playback
                                    ' keeps the player's current volume.
                                    ChordsDJList8.SelectedIndex = My.Settings.searchSaver8
                                    cmplayer8.URL = ChordsDJList8.SelectedItem
                                    Timer20.Start()
                                    SelectionRunning.Text = ChordsDJList8.SelectedItem
                                    indexingNum1.Text = ChordsDJList8.SelectedIndex + 1
                                    SoundFindCheckBox.CheckState = CheckState.Unchecked
                                    Pause8.Visible = True
                                    playselec8.Visible = False
                                    If PlayerOcho.Visible = True Then
                                        matchPlayersIcons()
                                    End If
                                End If

                            End If
                            Exit Sub
                        End If
                    Else
                        ' Sequential advance within photo mode. On the last item, B + 1 equals the
                        ' count. With 5 items and B = 4, for example, assigning 5 throws
                        ' ArgumentOutOfRangeException, and the outer Catch handles the end of the
                        ' list.
                        ChordsDJList8.SelectedIndex = B + 1
                        cmplayer8.settings.volume = TrackBar8.Value
                        cmplayer8.URL = ChordsDJList8.SelectedItem
                        Timer20.Start()
                        SelectionRunning.Text = ChordsDJList8.SelectedItem
                        indexingNum1.Text = ChordsDJList8.SelectedIndex + 1
                        Pause8.Visible = True
                        playselec8.Visible = False
                        If PlayerOcho.Visible = True Then
                            matchPlayersIcons()
                        End If
                    End If
                    Exit Sub
                ElseIf RepeatCB8.CheckState = CheckState.Checked = True Then
                    ' Repeat mode replays the current item without moving the selection. It also
                    ' restarts Timer14 together with Timer20.
                    TCount8.Text = ChordsDJList8.Items.Count
                    If TCount8.Text > "0" Then

                        cmplayer8.settings.volume = TrackBar8.Value
                        cmplayer8.URL = ChordsDJList8.SelectedItem
                        Timer14.Start()
                        Timer20.Start()
                        Pause8.Visible = True
                        playselec8.Visible = False
                        If PlayerOcho.Visible = True Then
                            matchPlayersIcons()
                        End If
                    End If
                    Exit Sub
                Else
                    ' This is the default mode: move to the next item, apply the volume and start
                    ' playback. Past the last item, the failed assignment leads to the outer
                    ' Catch, as described above.
                    ChordsDJList8.SelectedIndex = B + 1
                    cmplayer8.settings.volume = TrackBar8.Value
                    cmplayer8.URL = ChordsDJList8.SelectedItem
                    Timer20.Start()
                    SelectionRunning.Text = ChordsDJList8.SelectedItem
                    indexingNum1.Text = ChordsDJList8.SelectedIndex + 1
                    Pause8.Visible = True
                    playselec8.Visible = False
                    If PlayerOcho.Visible = True Then
                        matchPlayersIcons()
                    End If
                End If
            End If
            ' Leaving here means the Catch below only runs when something in this stage threw.
            Exit Sub

        Catch
            ' On a failed advance, the selection is still where it was because the out-of-range
            ' assignment did not take effect. Repeat therefore replays the item that just ended.
            If RepeatCB8.Checked = True Then
                TCount8.Text = ChordsDJList8.Items.Count
                If TCount8.Text > "0" Then

                    cmplayer8.settings.volume = TrackBar8.Value
                    cmplayer8.URL = ChordsDJList8.SelectedItem
                    Timer20.Start()
                    Pause8.Visible = True
                    playselec8.Visible = False
                    If PlayerOcho.Visible = True Then
                        matchPlayersIcons()
                    End If
                End If
            Else
                Dim Total2 As Integer
                ' Total2 is read after the failure, so it is the last valid index and not the
                ' attempted one.
                Total2 = ChordsDJList8.SelectedIndex


                ' The AutomaticDJ fallback hands playback to player1 with both timers stopped, and
                ' enables Unpause on the Menu form.
                If AutomaticDJ.CheckState = CheckState.Checked Then
                    Timer14.Stop()
                    Timer20.Stop()
                    player1()
                    My.Forms.Menu.Unpause.Enabled = True
                ElseIf randomplayers.CheckState = CheckState.Checked Then
                    Timer14.Stop()
                    Timer20.Stop()
                    randomplyer()
                ElseIf randomItems.CheckState = CheckState.Checked Then
                    Timer14.Stop()
                    Timer20.Stop()
                    player8()
                    Pause8.Visible = True
                    playselec8.Visible = False
                    If PlayerOcho.Visible = True Then
                        matchPlayersIcons()
                    End If
                Else
                    ' The string in TCount8 is converted to a number here. With 5 items and index
                    ' 4, the test 5 < 5 is false, so playback ends. This branch only advances when
                    ' the exception came from elsewhere and items remain.
                    If Total2 + 1 < TCount8.Text Then
                        ChordsDJList8.SelectedIndex = Total2 + 1
                        cmplayer8.settings.volume = TrackBar8.Value
                        cmplayer8.URL = ChordsDJList8.SelectedItem
                        Timer20.Start()
                        Pause8.Visible = True
                        playselec8.Visible = False
                        If PlayerOcho.Visible = True Then
                            matchPlayersIcons()
                        End If
                        Exit Sub
                    End If
                    ' At the end of the list both timers stop, so this handler does not tick again
                    ' until something starts Timer14 once more.
                    Timer14.Stop()
                    Timer20.Stop()
                    If PlayerOcho.Visible = True Then
                        matchPlayersIcons()
                        Exit Sub
                    End If

                End If
            End If

        End Try

    End Sub
End Class
