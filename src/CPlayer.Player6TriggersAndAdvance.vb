' Drives the sixth media player's per-tick work. A timer handler checks armed photo, song and
' song-position triggers against the current selections, and once cmplayer6 has stopped it chooses
' what plays next. A trigger that matches runs its search routine. It then either re-arms itself
' when a repeat box is ticked, or clears a shared set of option checkboxes. Advancing reads
' ChordsDJList6's selection, loads it into cmplayer6 and swaps the play and pause icons; stepping
' past the last item throws, and the catch handler then repeats, calls another player routine,
' randomizes or stops. Option Compare Text makes the text comparisons used for trigger matching
' and count checks case-insensitive.
Option Compare Text

Imports WMPLib
Imports System.Drawing.Text
Imports System.Drawing.Imaging
Imports Microsoft.Win32
Imports System.Threading.Thread

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every Timer6 tick, so each armed trigger is re-tested until it fires. The four Try
    ''' blocks are independent: an exception in one group is swallowed by its empty Catch and the
    ''' later groups still run. Triggers are tested against the current selection before the last
    ''' block moves the selection on.
    ''' </summary>
    Public Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        Try
            ' The Player6 form's icons are refreshed through matchPlayersIcons only while that
            ' form is shown; the same guard follows every icon change below.
            If My.Forms.Player6.Visible = True Then
                matchPlayersIcons()
            End If

            'below is sound photos activation feature******************************************
            If PhotoFunctionsCheckBox.CheckState = CheckState.Checked Then

                ' Photo trigger 1. Each checked PlayerFS box copies the selection of its own
                ' picture list (FS1 to list 9, through FS8 to list 16) into CurrentFotoDisplaying.
                ' The checks run in order, so the highest-numbered ticked box wins: with FS2 and
                ' FS5 both ticked, list 13's selection is what gets compared.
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

                    ' Fires when the shown photo equals the saved target text, ignoring case. The
                    ' trigger is disarmed first. With AutomaticSProgRepeat ticked it is re-armed
                    ' so it can fire again later; otherwise every option box in the list below is
                    ' cleared.
                    If CurrentFotoDisplaying.Text = PictureTransitSaver.Text Then
                        fotosearching1()
                        PchkActivatebox1.CheckState = System.Windows.Forms.CheckState.Unchecked
                        If AutomaticSProgRepeat.CheckState = System.Windows.Forms.CheckState.Checked Then
                            PchkActivatebox1.CheckState = CheckState.Checked
                            emailOption.CheckState = CheckState.Unchecked
                        Else
                            ' This reset list is the same in every trigger of this method, so an
                            ' option box added to one list needs adding to all six.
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

                    ' This re-arm sits outside the match test. While AutomaticSProgRepeat is
                    ' ticked, trigger 1 is forced on and emailOption forced off on every tick,
                    ' whether or not the photo matched.
                    If AutomaticSProgRepeat.CheckState = CheckState.Checked Then
                        emailOption.CheckState = CheckState.Unchecked
                        PchkActivatebox1.CheckState = CheckState.Checked
                    End If
                End If


                ' Photo trigger 2 watches only PictureListBox14 and also needs PlayerFS6b ticked.
                ' It matches against PictureTransitSaver2 and disarms or clears options the same
                ' way as trigger 1.
                If PchkActivatebox2.CheckState = CheckState.Checked And PlayerFS6b.CheckState = CheckState.Checked Then

                    CurrentFotoDisplaying.Text = PictureListBox14.SelectedItem

                    If CurrentFotoDisplaying.Text = PictureTransitSaver2.Text Then
                        fotosearching1()
                        PchkActivatebox2.CheckState = System.Windows.Forms.CheckState.Unchecked
                        If AutomaticSProgRepeat.CheckState = System.Windows.Forms.CheckState.Checked Then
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

                    ' As in trigger 1, this re-arm runs on every tick while AutomaticSProgRepeat
                    ' is ticked, independent of a match.
                    If AutomaticSProgRepeat.CheckState = CheckState.Checked Then
                        emailOption.CheckState = CheckState.Unchecked
                        PchkActivatebox2.CheckState = CheckState.Checked
                    End If
                End If

            End If
        Catch ex As Exception
        End Try

        ' Song triggers compare the song selected in ChordsDJList6 with saved song text and call
        ' songsearching3 on a match.
        Try
            'below is song functions for the dj*************************************************
            If SongFunctionsCheckBox.CheckState = CheckState.Checked Then

                ' Song trigger 1 needs both its activation box and PlayerSs6 ticked. indexingNum1
                ' shows the 1-based position: SelectedIndex 3 displays 4, and with no selection
                ' (-1) it displays 0.
                If schkActivatebox1.CheckState = CheckState.Checked And PlayerSs6.CheckState = CheckState.Checked Then

                    SelectionRunning.Text = ChordsDJList6.SelectedItem
                    indexingNum1.Text = (ChordsDJList6.SelectedIndex + 1)
                    If SelectionRunning.Text = SongTransitSaver.Text Then
                        songsearching3()
                        schkActivatebox1.CheckState = System.Windows.Forms.CheckState.Unchecked
                        If AutomaticSProgRepeat.CheckState = System.Windows.Forms.CheckState.Checked Then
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

                        ' Unlike the photo triggers, this re-arm is inside the match test, so it
                        ' only runs on the tick where the song matched.
                        If AutomaticSProgRepeat.CheckState = CheckState.Checked Then
                            emailOption.CheckState = CheckState.Unchecked
                            schkActivatebox1.CheckState = CheckState.Checked
                        End If
                    End If
                End If

                ' Song trigger 2 uses PlayerSF6b and SongTransitSaver2 on the same list, with the
                ' same disarm-or-clear handling.
                If schkActivatebox2.CheckState = CheckState.Checked And PlayerSF6b.CheckState = CheckState.Checked Then

                    SelectionRunning.Text = ChordsDJList6.SelectedItem

                    indexingNum1.Text = (ChordsDJList6.SelectedIndex + 1)


                    If SelectionRunning.Text = SongTransitSaver2.Text Then
                        songsearching3()
                        schkActivatebox2.CheckState = System.Windows.Forms.CheckState.Unchecked
                        If AutomaticSProgRepeat.CheckState = System.Windows.Forms.CheckState.Checked Then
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

                    ' Song trigger 2 re-arms from AutomaticSProgRepeat2, and it does so outside
                    ' the match test, on every tick. The disarm step above reads
                    ' AutomaticSProgRepeat instead.
                    If AutomaticSProgRepeat2.CheckState = CheckState.Checked Then
                        emailOption.CheckState = CheckState.Unchecked
                        schkActivatebox2.CheckState = CheckState.Checked
                    End If
                End If

            End If
        Catch ex As Exception
        End Try

        ' Index triggers fire on list position rather than song text. A file that appears twice in
        ' the list therefore matches only at the chosen position.
        Try
            'below is song index number for the dj*************************************************
            If IndexSongFunctionsCheckbox.CheckState = CheckState.Checked Then

                If IndexChkActivateBox1.CheckState = CheckState.Checked And PlayerIS6.CheckState = CheckState.Checked Then

                    SelectionRunning.Text = ChordsDJList6.SelectedItem
                    CurrentIndex1.Text = (ChordsDJList6.SelectedIndex + 1)
                    ' The 1-based position is compared with the box text, which Visual Basic
                    ' converts to a number: SelectedIndex 6 gives 7 and matches indexBox1 text
                    ' "7". Empty or non-numeric text throws InvalidCastException. The empty Catch
                    ' absorbs it, so that trigger never fires.
                    If (ChordsDJList6.SelectedIndex + 1) = indexBox1.Text Then
                        indexsearching1()
                        IndexChkActivateBox1.CheckState = System.Windows.Forms.CheckState.Unchecked
                        If AutomaticSProgRepeat.CheckState = System.Windows.Forms.CheckState.Checked Then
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

                        ' Here the re-arm runs only on a match and reads AutomaticSProgRepeat.
                        If AutomaticSProgRepeat.CheckState = CheckState.Checked Then
                            emailOption.CheckState = CheckState.Unchecked
                            IndexChkActivateBox1.CheckState = CheckState.Checked
                        End If
                    End If
                End If


                ' Index trigger 2 uses PlayerIS6b, CurrentIndex2 and indexBox2 on the same list.
                ' Its final re-arm reads AutomaticSProgRepeat2 and sits inside the match test.
                If IndexChkActivateBox2.CheckState = CheckState.Checked And PlayerIS6b.CheckState = CheckState.Checked Then

                    SelectionRunning.Text = ChordsDJList6.SelectedItem
                    CurrentIndex2.Text = (ChordsDJList6.SelectedIndex + 1)
                    If (ChordsDJList6.SelectedIndex + 1) = indexBox2.Text Then

                        indexsearching1()
                        IndexChkActivateBox2.CheckState = System.Windows.Forms.CheckState.Unchecked
                        If AutomaticSProgRepeat.CheckState = System.Windows.Forms.CheckState.Checked Then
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

                        If AutomaticSProgRepeat2.CheckState = CheckState.Checked Then
                            emailOption.CheckState = CheckState.Unchecked
                            IndexChkActivateBox2.CheckState = CheckState.Checked
                        End If
                    End If
                End If

            End If
        Catch ex As Exception
        End Try

        ' Auto-advance. Nothing below runs unless cmplayer6 reports wmppsStopped. The selection is
        ' captured first, so the next item is i99gh + 1 even if other code changes the selection
        ' later in this block.
        Try
            Dim i99gh As Integer = ChordsDJList6.SelectedIndex
            If cmplayer6.playState = WMPPlayState.wmppsStopped Then

                Dim TCount121 As Integer = ChordsDJList6.Items.Count
                ' TCount6 holds the item count as text. The Catch handler reads it back to decide
                ' whether a next item exists.
                TCount6.Text = TCount121

                ' Sets the idle look (play icon shown, pause hidden) before any branch below
                ' starts playback and flips the icons back.
                PicQuick6.BackgroundImage = My.Resources.photo
                playselec6.Visible = True
                Pause6.Visible = False
                Try
                    ' With both random options ticked, player6 runs here and the randomplayers
                    ' branch below then runs on the same tick. The inner Try keeps a player6
                    ' failure from reaching the outer Catch.
                    If randomItems.CheckState = CheckState.Checked And randomplayers.CheckState = CheckState.Checked Then
                        player6()
                        Pause6.Visible = True
                        playselec6.Visible = False
                        If My.Forms.Player6.Visible = True Then
                            matchPlayersIcons()
                        End If
                    End If
                Catch
                End Try

                If randomplayers.CheckState = CheckState.Checked Then
                    ' With random players and repeat both ticked, the current selection is
                    ' reloaded instead of moving on.
                    If RepeatCB6.CheckState = CheckState.Checked Then

                        TCount6.Text = ChordsDJList6.Items.Count

                        ' This is a string comparison. A count of "0" is not greater than "0",
                        ' while "1" or "12" is, so an empty list is never reloaded.
                        If TCount6.Text > "0" Then
                            Pause6.Visible = True
                            playselec6.Visible = False
                            If My.Forms.Player6.Visible = True Then
                                matchPlayersIcons()
                            End If
                            ' The volume is reapplied from TrackBar6 before each new URL, so
                            ' reloaded items play at the slider level.
                            cmplayer6.settings.volume = TrackBar6.Value
                            cmplayer6.URL = (ChordsDJList6.SelectedItem)
                            ' This path restarts both timers; the other reload paths start only
                            ' Timer12.
                            Timer6.Start()
                            Timer12.Start()
                        End If
                    Else
                        ' Stopping both timers keeps Timer6 from ticking again until something
                        ' restarts it, so randomplyer is not re-entered from here.
                        Timer6.Stop()
                        Timer12.Stop()
                        randomplyer()
                    End If
                Else

                    ' Random items without random players stops both timers and leaves the next
                    ' pick to player6.
                    If randomItems.CheckState = CheckState.Checked Then
                        Timer6.Stop()
                        Timer12.Stop()
                        player6()
                        Pause6.Visible = True
                        playselec6.Visible = False
                        If My.Forms.Player6.Visible = True Then
                            matchPlayersIcons()
                        End If
                    Else

                        ' With photo functions on, a ticked SoundFindCheckBox makes the next item
                        ' come from saved search settings instead of the next position. If
                        ' SoundFind1 is empty, nothing is selected and the player stays stopped
                        ' until a later tick.
                        If PhotoFunctionsCheckBox.CheckState = CheckState.Checked Then
                            If SoundFindCheckBox.CheckState = CheckState.Checked Then
                                If SoundFind1.Text <> "" Then
                                    If SoundFindCheckBox.CheckState = CheckState.Checked Then
                                        ' When searchSaver6 converts to 0, the position after
                                        ' searchSavePrev1 is chosen: a searchSavePrev1 of 4
                                        ' selects index 5. Any other value is used directly as the
                                        ' index, and that path leaves the volume as it was. Both
                                        ' paths uncheck SoundFindCheckBox, so the jump happens
                                        ' once.
                                        If CInt(My.Settings.searchSaver6) = 0 Then
                                            ChordsDJList6.SelectedIndex = CInt(My.Settings.searchSavePrev1) + 1
                                            cmplayer6.settings.volume = TrackBar6.Value
                                            cmplayer6.URL = (ChordsDJList6.SelectedItem)
                                            Timer12.Start()
                                            SelectionRunning.Text = ChordsDJList6.SelectedItem
                                            indexingNum1.Text = ChordsDJList6.SelectedIndex + 1
                                            SoundFindCheckBox.CheckState = CheckState.Unchecked
                                            Pause6.Visible = True
                                            playselec6.Visible = False
                                            If My.Forms.Player6.Visible = True Then
                                                matchPlayersIcons()
                                            End If
                                        Else
                                            ChordsDJList6.SelectedIndex = My.Settings.searchSaver6
                                            cmplayer6.URL = (ChordsDJList6.SelectedItem)
                                            Timer12.Start()
                                            SelectionRunning.Text = ChordsDJList6.SelectedItem
                                            indexingNum1.Text = ChordsDJList6.SelectedIndex + 1
                                            SoundFindCheckBox.CheckState = CheckState.Unchecked
                                            Pause6.Visible = True
                                            playselec6.Visible = False
                                            If My.Forms.Player6.Visible = True Then
                                                matchPlayersIcons()
                                            End If
                                        End If
                                    End If
                                End If
                            Else
                                ' Plain advance to the next position; from no selection (-1) this
                                ' selects index 0. Past the last item, the ListBox rejects the
                                ' index with ArgumentOutOfRangeException, which sends control to
                                ' the Catch below.
                                ChordsDJList6.SelectedIndex = i99gh + 1
                                cmplayer6.settings.volume = TrackBar6.Value
                                cmplayer6.URL = (ChordsDJList6.SelectedItem)
                                Timer12.Start()
                                SelectionRunning.Text = ChordsDJList6.SelectedItem
                                indexingNum1.Text = ChordsDJList6.SelectedIndex + 1
                                Pause6.Visible = True
                                playselec6.Visible = False
                                If My.Forms.Player6.Visible = True Then
                                    matchPlayersIcons()
                                End If
                            End If
                        Else

                            ' Outside photo functions, repeat reloads the current selection;
                            ' otherwise the list advances by one as above.
                            If RepeatCB6.CheckState = CheckState.Checked Then
                                TCount6.Text = ChordsDJList6.Items.Count

                                If TCount6.Text > "0" Then
                                    cmplayer6.settings.volume = TrackBar6.Value
                                    cmplayer6.URL = (ChordsDJList6.SelectedItem)
                                    Timer12.Start()
                                    Pause6.Visible = True
                                    playselec6.Visible = False
                                    If My.Forms.Player6.Visible = True Then
                                        matchPlayersIcons()
                                    End If
                                End If
                            Else

                                ' This is the same advance as above, so reaching the end of the
                                ' list again sends control to the Catch.
                                ChordsDJList6.SelectedIndex = i99gh + 1
                                cmplayer6.settings.volume = TrackBar6.Value
                                cmplayer6.URL = (ChordsDJList6.SelectedItem)
                                Timer12.Start()
                                SelectionRunning.Text = ChordsDJList6.SelectedItem
                                indexingNum1.Text = ChordsDJList6.SelectedIndex + 1
                                Pause6.Visible = True
                                playselec6.Visible = False
                                If My.Forms.Player6.Visible = True Then
                                    matchPlayersIcons()
                                End If
                            End If

                        End If
                    End If
                End If
            End If
        Catch
            ' Any exception in the stopped-state block lands here, mainly from stepping past the
            ' last item. Repeat reloads the current item. Otherwise the choices run in order:
            ' AutomaticDJ calls player7, then random players, then random items, then a
            ' bounds-checked advance, and finally stopping both timers.
            If RepeatCB6.Checked = True Then

                TCount6.Text = ChordsDJList6.Items.Count

                If TCount6.Text > "0" Then
                    cmplayer6.settings.volume = TrackBar6.Value
                    cmplayer6.URL = (ChordsDJList6.SelectedItem)
                    Timer12.Start()
                    Pause6.Visible = True
                    playselec6.Visible = False
                    If My.Forms.Player6.Visible = True Then
                        matchPlayersIcons()
                    End If
                End If
            Else
                ' A rejected SelectedIndex assignment leaves the selection unchanged, so in that
                ' case this reads the item that just ended.
                Dim i999gh As Integer = ChordsDJList6.SelectedIndex
                If AutomaticDJ.CheckState = CheckState.Checked Then
                    ' Both timers of this player stop before player7 is called, so this tick logic
                    ' stays idle afterwards.
                    Timer6.Stop()
                    Timer12.Stop()
                    player7()
                Else
                    If randomplayers.CheckState = CheckState.Checked Then
                        Timer6.Stop()
                        Timer12.Stop()
                        randomplyer()
                    Else
                        If randomItems.CheckState = CheckState.Checked Then
                            Timer6.Stop()
                            Timer12.Stop()
                            player6()
                            Pause6.Visible = True
                            playselec6.Visible = False
                            If My.Forms.Player6.Visible = True Then
                                matchPlayersIcons()
                            End If
                        Else
                            ' The TCount6 text converts to a number here. With 10 items and index
                            ' 9, 10 < 10 is false, so the timers stop and playback ends. With
                            ' index 3, index 4 is selected and played.
                            If (i999gh + 1) < TCount6.Text Then
                                ChordsDJList6.SelectedIndex = i999gh + 1
                                cmplayer6.settings.volume = TrackBar6.Value
                                cmplayer6.URL = (ChordsDJList6.SelectedItem)
                                Timer12.Start()
                                Pause6.Visible = True
                                playselec6.Visible = False
                                If My.Forms.Player6.Visible = True Then
                                    matchPlayersIcons()
                                End If
                            Else
                                ' Last item finished with no repeat or random mode: both timers
                                ' stop, and nothing plays until playback is started again.
                                Timer6.Stop()
                                Timer12.Stop()
                                If My.Forms.Player6.Visible = True Then
                                    matchPlayersIcons()
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Its Handles clause wires it to playselec6, so it starts the sixth player despite the 5 in
    ''' its name. If player6 throws, cmplayer6 is not made visible and the exception is swallowed.
    ''' </summary>
    Public Sub playselec5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playselec6.Click
        Try
            player6()
            cmplayer6.Visible = True
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Handles playselec7: it starts the seventh player and shows cmplayer7, with the same
    ''' swallow-on-failure handling.
    ''' </summary>
    Public Sub playselec6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles playselec7.Click
        Try
            player7()
            cmplayer7.Visible = True
        Catch
        End Try
    End Sub

End Class
