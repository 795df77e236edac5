' Timer1's tick handler for the first player, cmplayer1, checks scheduled triggers and advances
' its playlist, ChordsDJList1. Three trigger sections (photo name, song name and list position)
' each compare the current item with a saved target. On a match they call a search routine, then
' either re-arm their activation box or clear a shared set of option boxes. Each section sits in
' its own Try with an empty Catch, so an error skips only that section for the tick. The final
' section runs only when cmplayer1 has stopped and picks the next item; its Catch repeats that
' choice. Option Compare Text makes the string comparisons ignore case.
Option Compare Text

Imports System
Imports System.Windows.Forms
Imports Microsoft.VisualBasic
Imports System.Data.OleDb
Imports System.Data.Odbc
Imports WMPLib
Imports System.Media
Imports System.Timers
Imports Microsoft.DirectX.AudioVideoPlayback
Imports System.Drawing.Imaging
Imports System.Math
Imports Microsoft.Win32
Imports Microsoft.VisualBasic.DateAndTime
Imports System.Net.Mail

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    'Timers
    Public Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick


        'For Creater Menu

        Try
            ' The second player, CreatePic5.cmplayer1, gets the same URL as cmplayer1 throughout
            ' this handler. Zeroing its volume on every tick keeps that copy silent whatever set
            ' its volume before.
            CreatePic5.cmplayer1.settings.volume = 0

            ' Icons are matched here on every tick, but only while the Player1 form is shown. The
            ' same visibility check is repeated after each playback change below.
            If My.Forms.Player1.Visible = True Then
                matchPlayersIcons()
            End If

            ' The photo triggers only run while photo functions are on. Each of the two triggers
            ' also needs its own activation box checked.
            If PhotoFunctionsCheckBox.CheckState = CheckState.Checked Then

                If PchkActivatebox1.CheckState = CheckState.Checked Then

                    ' The eight PlayerFS boxes are tested in turn, and each checked one overwrites
                    ' CurrentFotoDisplaying. If several are checked, the picture list of the
                    ' highest-numbered box wins: with PlayerFS2 and PlayerFS5 both checked,
                    ' PictureListBox13's selection is shown.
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

                    ' The trigger fires when the displayed picture's text equals the saved target
                    ' in PictureTransitSaver, compared without regard to case. fotosearching1 runs
                    ' once per matching tick.
                    If CurrentFotoDisplaying.Text = PictureTransitSaver.Text Then
                        fotosearching1()

                        ' Unchecking disarms the trigger, so it cannot fire again on the next tick
                        ' while the same picture is still displayed. The repeat check right after
                        ' may re-arm it.
                        PchkActivatebox1.CheckState = CheckState.Unchecked

                        ' With automatic repeat on, the trigger is re-armed and the email option
                        ' is cleared. Otherwise the shared option boxes are all unchecked and the
                        ' trigger stays off.
                        If AutomaticSProgRepeat.CheckState = CheckState.Checked Then
                            PchkActivatebox1.CheckState = CheckState.Checked
                            emailOption.CheckState = CheckState.Unchecked

                        Else


                            ' This same list of fifteen option boxes is cleared in every trigger
                            ' below whenever it fires without automatic repeat. Any option added
                            ' to one list has to be added to all six.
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

                    ' This check sits outside the match test, so it runs on every tick while
                    ' automatic repeat is on. The email option is then cleared each tick, even
                    ' when no picture matched.
                    If AutomaticSProgRepeat.CheckState = CheckState.Checked Then

                        emailOption.CheckState = CheckState.Unchecked
                        PchkActivatebox1.CheckState = CheckState.Checked
                    End If


                End If

                ' The second photo trigger reads the same PlayerFS boxes and picture lists as the
                ' first. Its target is PictureTransitSaver2, so both triggers can be armed for
                ' different pictures at once.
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

                    ' This is the match test for the second target. It is reached after the first
                    ' trigger has already written CurrentFotoDisplaying in the same tick, and both
                    ' write the same value.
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

                    ' As with the first photo trigger, re-arming happens on every tick while
                    ' automatic repeat is on, whether or not a match occurred.
                    If AutomaticSProgRepeat.CheckState = CheckState.Checked Then

                        emailOption.CheckState = CheckState.Unchecked
                        PchkActivatebox2.CheckState = CheckState.Checked
                    End If
                End If

            End If

        Catch ex As Exception

        End Try

        'For Creater Menu-End


        Try

            ' For CMBoxes

            If SongFunctionsCheckBox.CheckState = CheckState.Checked Then


                ' Song triggers need song functions on, their activation box and the matching
                ' player box. The plain And evaluates both checkbox states before combining them.
                If schkActivatebox1.CheckState = CheckState.Checked And PlayerSs1.CheckState = CheckState.Checked Then

                    ' The playing item's text is copied into SelectionRunning on every tick. The
                    ' comparison below reads that copy, not the list directly.
                    SelectionRunning.Text = ChordsDJList1.SelectedItem

                    ' The index is stored one-based: selected index 2 shows as 3. With no
                    ' selection, SelectedIndex is -1 and the box shows 0.
                    indexingNum1.Text = ChordsDJList1.SelectedIndex + 1

                    ' A song trigger fires when the running item's text equals SongTransitSaver,
                    ' ignoring case under Option Compare Text. songsearching3 then runs once for
                    ' this tick.
                    If SelectionRunning.Text = SongTransitSaver.Text Then

                        songsearching3()

                        ' Disarming before the repeat check means that, without automatic repeat,
                        ' a song heard again later does not trigger a second time.
                        schkActivatebox1.CheckState = CheckState.Unchecked


                        ' This inner branch and the re-arm test just below both depend on
                        ' AutomaticSProgRepeat. Because both sit inside the match block, re-arming
                        ' here happens only on a matching tick.
                        If AutomaticSProgRepeat.CheckState = CheckState.Checked Then
                            emailOption.CheckState = CheckState.Unchecked
                            schkActivatebox1.CheckState = CheckState.Checked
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
                            schkActivatebox1.CheckState = CheckState.Checked
                        End If

                    End If


                End If


                ' The second song trigger watches the same list, ChordsDJList1, but is gated by
                ' PlayerSF1b and compared with SongTransitSaver2.
                If schkActivatebox2.CheckState = CheckState.Checked And PlayerSF1b.CheckState = CheckState.Checked Then


                    SelectionRunning.Text = ChordsDJList1.SelectedItem

                    indexingNum1.Text = ChordsDJList1.SelectedIndex + 1

                    ' On a match, songsearching3 is called just as for the first song trigger. The
                    ' activation box is then handled by the repeat options that follow.
                    If SelectionRunning.Text = SongTransitSaver2.Text Then

                        songsearching3()
                        schkActivatebox2.CheckState = CheckState.Unchecked

                        If AutomaticSProgRepeat.CheckState = CheckState.Checked Then
                            emailOption.CheckState = CheckState.Unchecked
                            schkActivatebox2.CheckState = CheckState.Checked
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

                    ' This re-arm check uses AutomaticSProgRepeat2 and sits outside the match
                    ' test. While that box is checked, the trigger is kept armed and the email
                    ' option is cleared on every tick. The inner branch above reads
                    ' AutomaticSProgRepeat instead.
                    If AutomaticSProgRepeat2.CheckState = CheckState.Checked Then

                        emailOption.CheckState = CheckState.Unchecked
                        schkActivatebox2.CheckState = CheckState.Checked
                    End If
                End If

            End If
        Catch ex As Exception

        End Try

        ' Index triggers fire on a list position rather than a name. The first trigger writes
        ' CurrentIndex1, the second writes CurrentIndex2, and both call indexsearching1.
        Try
            If IndexSongFunctionsCheckbox.CheckState = CheckState.Checked Then

                ' The first index trigger is armed by IndexChkActivateBox1 together with
                ' PlayerIS1. The outer IndexSongFunctionsCheckbox must also be checked.
                If IndexChkActivateBox1.CheckState = CheckState.Checked And PlayerIS1.CheckState = CheckState.Checked Then

                    SelectionRunning.Text = ChordsDJList1.SelectedItem
                    ' CurrentIndex1 shows the one-based position of the current item, refreshed on
                    ' every tick the trigger is armed.
                    CurrentIndex1.Text = ChordsDJList1.SelectedIndex + 1

                    ' The box text is converted to a number before comparing. Selected index 4 is
                    ' position 5, so this matches when indexBox1 holds "5". Non-numeric or empty
                    ' text is skipped without a comparison, so this trigger cannot fire.
                    If IsNumeric(indexBox1.Text) AndAlso ChordsDJList1.SelectedIndex + 1 = indexBox1.Text Then

                        ' indexsearching1 runs on a matching tick. The activation box is cleared
                        ' right after, so the same position does not fire again while it keeps
                        ' playing.
                        indexsearching1()

                        ' Unchecking here disarms the first index trigger. The following checks of
                        ' AutomaticSProgRepeat may turn it back on.
                        IndexChkActivateBox1.CheckState = CheckState.Unchecked

                        If AutomaticSProgRepeat.CheckState = CheckState.Checked Then
                            emailOption.CheckState = CheckState.Unchecked
                            IndexChkActivateBox1.CheckState = CheckState.Checked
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

                        ' Unlike the photo and second song triggers, this re-arm sits inside the
                        ' match block. It therefore only runs on a matching tick.
                        If AutomaticSProgRepeat.CheckState = CheckState.Checked Then

                            emailOption.CheckState = CheckState.Unchecked
                            IndexChkActivateBox1.CheckState = CheckState.Checked
                        End If

                    End If


                End If


                ' The second index trigger is gated by IndexChkActivateBox2 and PlayerIS1b. It
                ' compares the position against indexBox2.
                If IndexChkActivateBox2.CheckState = CheckState.Checked And PlayerIS1b.CheckState = CheckState.Checked Then

                    SelectionRunning.Text = ChordsDJList1.SelectedItem
                    CurrentIndex2.Text = ChordsDJList1.SelectedIndex + 1

                    ' The integer position is compared with the box text, which is converted to a
                    ' number for the comparison: indexBox2 holding "3" matches selected index 2.
                    ' If the text cannot be converted, the conversion throws and the empty Catch
                    ' ends the index section for this tick.
                    If ChordsDJList1.SelectedIndex + 1 = indexBox2.Text Then

                        indexsearching1()

                        IndexChkActivateBox2.CheckState = CheckState.Unchecked

                        If AutomaticSProgRepeat.CheckState = CheckState.Checked Then
                            emailOption.CheckState = CheckState.Unchecked
                            IndexChkActivateBox2.CheckState = CheckState.Checked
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

                        ' Only the activation box is restored here, and only when
                        ' AutomaticSProgRepeat2 is checked. The email option is left as the branch
                        ' above set it.
                        If AutomaticSProgRepeat2.CheckState = CheckState.Checked Then

                            IndexChkActivateBox2.CheckState = CheckState.Checked
                        End If

                    End If

                End If

            End If
        Catch ex As Exception

        End Try

        ' Playlist advance starts here. Any exception in this block falls into the Catch at the
        ' end, which makes the same next-item decision again with fewer guards.
        Try

            ' The current position is captured once, before any branch moves the selection. With
            ' no selection it is -1, so advancing goes to index 0.
            Dim numberr As Integer = ChordsDJList1.SelectedIndex ' Number of the selected item

            ' Nothing in this block happens while cmplayer1 is playing or paused. Only the stopped
            ' state, such as after a track ends, moves the list on.
            If cmplayer1.playState = WMPPlayState.wmppsStopped Then

                Dim numi As Integer = ChordsDJList1.Items.Count
                Dim stri As String
                stri = numi.ToString
                ' The item count is written as a whole number with no decimals, for example 12
                ' items shows "12". Later comparisons read this text rather than the count itself.
                TCount.Text = FormatNumber(stri, 0)

                ' These controls are reset first on every stopped tick, before a branch decides
                ' what plays next.
                PicQuick1.BackgroundImage = My.Resources.photo
                playselec1.Visible = True
                Unpause1.Enabled = False
                Unpause1.Visible = True

                Try

                    ' This call stands for the randomItems and randomplayers branches further
                    ' down: player1 itself hands off to a random player when random players is on.
                    ' Exit Sub ends the tick here, so the hand-off runs once.
                    If randomItems.CheckState = CheckState.Checked Then

                        player1()
                        My.Forms.Menu.Unpause.Enabled = True

                        If My.Forms.Player1.Visible = True Then
                            matchPlayersIcons()
                        End If
                        Exit Sub
                    End If
                Catch ex As Exception

                End Try

                ' In random-players mode both branches end the tick. With repeat on, the current
                ' item restarts on both players. Otherwise the timers stop and randomplyer takes
                ' over.
                If randomplayers.CheckState = CheckState.Checked Then

                    ' Repeat restarts the same SelectedItem, since the selection is not moved.
                    ' Both timers are restarted so this handler keeps watching for the next stop.
                    If RepeatCB1.Checked = True Then

                        TCount.Text = FormatNumber(ChordsDJList1.Items.Count, 0)
                        ' This comparison is on strings: "3" > "0" is true while "0" > "0" is
                        ' false, so an empty list plays nothing.
                        If TCount.Text > "0" Then
                            Pause1.Visible = True
                            If My.Forms.Player1.Visible = True Then
                                matchPlayersIcons()
                            End If
                            ' cmplayer1 takes its volume from CreatePic15's track bar before each
                            ' new URL. The copy player is left at the zero volume set at the top
                            ' of the handler.
                            cmplayer1.settings.volume = CreatePic15.TrackBar1.Value
                            cmplayer1.URL = ChordsDJList1.SelectedItem
                            CreatePic5.cmplayer1.URL = ChordsDJList1.SelectedItem
                            Timer1.Start()
                            Timer7.Start()
                        End If
                    Else

                        ' Both timers are stopped before the hand-off. This handler then no longer
                        ' ticks until one of them is started again.
                        Timer1.Stop()
                        Timer7.Stop()

                        randomplyer()
                        If My.Forms.Player1.Visible = True Then
                            matchPlayersIcons()
                        End If
                    End If
                    Exit Sub
                End If

                ' A checked randomItems reaches this point only when the earlier attempt threw
                ' before its Exit Sub. This second attempt stops both timers before calling
                ' player1.
                If randomItems.CheckState = CheckState.Checked Then

                    Pause1.Visible = True
                    Timer1.Stop()
                    Timer7.Stop()
                    player1()
                    My.Forms.Menu.Unpause.Enabled = True
                    If My.Forms.Player1.Visible = True Then
                        matchPlayersIcons()
                    End If
                Else
                    ' When photo functions are on, this branch always ends the tick, so the repeat
                    ' and end-of-list handling below never runs. If the find box is checked but
                    ' SoundFind1 is empty, the list advances to the next item as usual.
                    If PhotoFunctionsCheckBox.CheckState = CheckState.Checked Then

                        If SoundFindCheckBox.CheckState = CheckState.Checked And SoundFind1.Text <> "" Then
                            If SoundFind1.Text <> "" Then

                                If SoundFindCheckBox.CheckState = CheckState.Checked Then
                                    ' A saved search position of 0 means "continue after the
                                    ' previous one": with searchSavePrev1 = 6, playback jumps to
                                    ' index 7. Any other value is used directly as the index to
                                    ' play.
                                    If CInt(My.Settings.searchSaver1) = 0 Then

                                        ' Both settings are converted with CInt. A value that
                                        ' cannot be converted, or an index outside the list,
                                        ' throws into the Catch below.
                                        ChordsDJList1.SelectedIndex = CInt(My.Settings.searchSavePrev1) + 1

                                        cmplayer1.settings.volume = CreatePic15.TrackBar1.Value
                                        cmplayer1.URL = ChordsDJList1.SelectedItem
                                        CreatePic5.cmplayer1.URL = ChordsDJList1.SelectedItem
                                        Timer7.Start()


                                        SelectionRunning.Text = ChordsDJList1.SelectedItem

                                        indexingNum1.Text = ChordsDJList1.SelectedIndex + 1

                                        ' The find box is cleared once the found item is loaded,
                                        ' so the saved position is used for one jump only. The
                                        ' next stop advances normally.
                                        SoundFindCheckBox.CheckState = CheckState.Unchecked
                                        Pause1.Visible = True
                                        If My.Forms.Player1.Visible = True Then
                                            matchPlayersIcons()
                                        End If
                                    Else

                                        ' This branch plays the saved index itself rather than the
                                        ' one after it. It does not set the volume first, so the
                                        ' track keeps cmplayer1's current volume.
                                        ChordsDJList1.SelectedIndex = CInt(My.Settings.searchSaver1)
                                        cmplayer1.URL = ChordsDJList1.SelectedItem
                                        CreatePic5.cmplayer1.URL = ChordsDJList1.SelectedItem
                                        Timer7.Start()

                                        SelectionRunning.Text = ChordsDJList1.SelectedItem

                                        indexingNum1.Text = ChordsDJList1.SelectedIndex + 1

                                        SoundFindCheckBox.CheckState = CheckState.Unchecked
                                        Pause1.Visible = True
                                        If My.Forms.Player1.Visible = True Then
                                            matchPlayersIcons()
                                        End If


                                    End If
                                End If
                                ' Whichever saved position was used, the tick ends here without
                                ' reaching the repeat handling.
                                Exit Sub
                            End If
                        Else

                            ' This moves to the next item. At the last item the index is past the
                            ' end, so the ListBox setter throws ArgumentOutOfRangeException and
                            ' the end-of-list handling runs in the Catch instead.
                            ChordsDJList1.SelectedIndex = numberr + 1

                            cmplayer1.settings.volume = CreatePic15.TrackBar1.Value
                            cmplayer1.URL = ChordsDJList1.SelectedItem
                            CreatePic5.cmplayer1.URL = ChordsDJList1.SelectedItem
                            Timer7.Start()

                            SelectionRunning.Text = ChordsDJList1.SelectedItem

                            indexingNum1.Text = ChordsDJList1.SelectedIndex + 1

                            Pause1.Visible = True

                            If My.Forms.Player1.Visible = True Then
                                matchPlayersIcons()
                            End If
                        End If
                        Exit Sub
                    End If
                    ' Repeat replays the current selection without moving it. The list therefore
                    ' loops on one item until repeat is turned off.
                    If RepeatCB1.Checked = True Then

                        TCount.Text = FormatNumber(ChordsDJList1.Items.Count, 0)
                        ' As above, this is a string comparison, so a list with no items skips
                        ' playback and leaves the controls as they were reset.
                        If TCount.Text > "0" Then
                            Pause1.Visible = True
                            Unpause1.Visible = False
                            cmplayer1.settings.volume = CreatePic15.TrackBar1.Value
                            cmplayer1.URL = ChordsDJList1.SelectedItem
                            CreatePic5.cmplayer1.URL = ChordsDJList1.SelectedItem
                            Timer7.Start()
                            If My.Forms.Player1.Visible = True Then
                                matchPlayersIcons()
                            End If
                        End If
                    Else
                        ' The text count is converted to a number for this comparison. With "5"
                        ' items and numberr 3, 4 < 5 plays index 4. With numberr 4, 5 is not less
                        ' than 5, so playback stops.
                        If (numberr + 1) < TCount.Text Then

                            Pause1.Visible = True
                            Unpause1.Visible = False
                            ChordsDJList1.SelectedIndex = numberr + 1
                            cmplayer1.settings.volume = CreatePic15.TrackBar1.Value
                            cmplayer1.URL = ChordsDJList1.SelectedItem
                            CreatePic5.cmplayer1.URL = ChordsDJList1.SelectedItem
                            Timer7.Start()

                            SelectionRunning.Text = ChordsDJList1.SelectedItem

                            indexingNum1.Text = ChordsDJList1.SelectedIndex + 1
                            If My.Forms.Player1.Visible = True Then
                                matchPlayersIcons()
                            End If
                        Else
                            ' Reaching the end stops both timers. The Pause button is hidden and
                            ' the Unpause button shown, so nothing plays until the user resumes.
                            Timer1.Stop()
                            Timer7.Stop()

                            If My.Forms.Player1.Visible = True Then
                                matchPlayersIcons()
                            End If

                            Pause1.Visible = False
                            Unpause1.Visible = True
                        End If

                    End If
                End If

            End If

        Catch ex As Exception

            ' The Catch reads the position again, since the failed block may already have moved
            ' it. Its checks run in a set order: repeat, AutomaticDJ, random players, random
            ' items, then plain advance.
            Dim numberr As Integer = ChordsDJList1.SelectedIndex ' Number of the selected item
            ' With repeat on, the current item restarts, and the Menu form's Unpause is enabled as
            ' well as this form's buttons.
            If RepeatCB1.Checked = True Then

                TCount.Text = FormatNumber(ChordsDJList1.Items.Count, 0)
                If TCount.Text > "0" Then

                    cmplayer1.settings.volume = CreatePic15.TrackBar1.Value
                    cmplayer1.URL = ChordsDJList1.SelectedItem
                    CreatePic5.cmplayer1.URL = ChordsDJList1.SelectedItem
                    Timer7.Start()
                    My.Forms.Menu.Unpause.Enabled = True
                    Pause1.Visible = True
                    Unpause1.Visible = False
                    If My.Forms.Player1.Visible = True Then
                        matchPlayersIcons()
                    End If
                End If

            Else
                ' AutomaticDJ is only consulted in this recovery path. When it is checked, both
                ' timers stop and player2 takes over.
                If AutomaticDJ.CheckState = CheckState.Checked Then
                    Timer1.Stop()
                    Timer7.Stop()
                    player2()
                Else
                    ' Random players and random items behave here as in the main path, but the
                    ' timers are always stopped before the hand-off.
                    If randomplayers.CheckState = CheckState.Checked Then

                        Timer1.Stop()
                        Timer7.Stop()
                        randomplyer()

                    Else
                        If randomItems.CheckState = CheckState.Checked Then

                            Timer1.Stop()
                            Timer7.Stop()
                            player1()
                            My.Forms.Menu.Unpause.Enabled = True
                            Pause1.Visible = True
                            If My.Forms.Player1.Visible = True Then
                                matchPlayersIcons()
                            End If
                        Else


                            ' The same comparison as in the main path decides between advancing
                            ' and stopping. The statements in this Catch are not wrapped in a Try,
                            ' so an error here leaves the handler.
                            If (numberr + 1) < TCount.Text Then

                                ChordsDJList1.SelectedIndex = numberr + 1
                                cmplayer1.settings.volume = CreatePic15.TrackBar1.Value
                                cmplayer1.URL = ChordsDJList1.SelectedItem
                                CreatePic5.cmplayer1.URL = ChordsDJList1.SelectedItem
                                My.Forms.Menu.Unpause.Enabled = True
                                Timer7.Start()
                                Pause1.Visible = True
                                Unpause1.Visible = False
                                If My.Forms.Player1.Visible = True Then
                                    matchPlayersIcons()
                                End If
                            Else
                                Timer1.Stop() 'went off top
                                Timer7.Stop()
                                If My.Forms.Player1.Visible = True Then
                                    matchPlayersIcons()
                                End If
                                Pause1.Visible = False
                                Unpause1.Visible = True

                            End If
                        End If
                    End If
                End If
            End If

        End Try

    End Sub


End Class
