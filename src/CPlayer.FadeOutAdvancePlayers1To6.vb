' Option Compare Text makes string comparisons in this file ignore case. The file holds the
' end-of-track hand-off for players 1 to 6 and two small button handlers. Each of Timer42_Tick to
' Timer47_Tick watches one player. It acts when UserInputSeconds2 is empty, or when the number in
' that player's PlayStime box (PlayStime2 for player 1 up to PlayStime7 for player 6) is at or
' below it. It then stops its own timer, starts a companion timer (Timer25 to Timer30), clears the
' media player's URL, shows Play instead of Pause, and moves that player's list to the next entry,
' wrapping to the top. The player before it in the ring (8 for player 1, then 1 to 5) is set to
' full volume when its auto-volume box is checked.
Option Compare Text

Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form
#Region "devices"


    ''' <summary>
    ''' Runs when openplaylist8 is clicked and shows OpenFileDialog16. Any non-Cancel result
    ''' refreshes the player 8 counters from ChordsDJList8 as it holds at that moment. Every
    ''' exception is swallowed by the bare Catch.
    ''' </summary>
    Public Sub openplaylist8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles openplaylist8.Click
        Try
            Dim res8 As System.Windows.Forms.DialogResult = OpenFileDialog16.ShowDialog()
            If res8 = Windows.Forms.DialogResult.Cancel Then
                ' Reset returns OpenFileDialog16 to its default property values, so the next open
                ' starts from defaults and keeps nothing from the cancelled attempt.
                OpenFileDialog16.Reset()
            Else

                ' Integer counts reach the Text properties by implicit conversion. With 12 items,
                ' trackPlayer8, trackPlayer8Notplay and TCount8 show "12" and trackPlayer8Played
                ' shows "0", so played plus not-played equals the total.
                trackPlayer8.Text = ChordsDJList8.Items.Count
                trackPlayer8Notplay.Text = ChordsDJList8.Items.Count
                trackPlayer8Played.Text = 0
                TCount8.Text = ChordsDJList8.Items.Count
                ' SelectedIndex is an Integer, so "-1" is compared as a number and the test is
                ' true only when nothing is selected. On an empty list, setting index 0 throws
                ' ArgumentOutOfRangeException. The Catch drops it, and the counters already
                ' written stay.
                If ChordsDJList8.SelectedIndex = "-1" Then
                    ChordsDJList8.SelectedIndex = "0"
                End If

            End If


        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Handles both MouseClick and MouseDoubleClick of RemoveAllSelec. A double-click raises both
    ''' events, but enabling Timer333 a second time changes nothing.
    ''' </summary>
    Public Sub PictureBox1_Click_4(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveAllSelec.MouseClick, RemoveAllSelec.MouseDoubleClick
        Try
            Timer333.Enabled = True
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Hand-off check for player 1. It compares PlayStime2 with UserInputSeconds2 and, when
    ''' triggered, lifts player 8's volume. The other handlers use the same one-step offset. Unlike
    ''' Timer43 to Timer47, the empty-seconds branch here also needs FadeOutInScnds checked. With no
    ''' seconds and the box unchecked, Timer42 keeps ticking and never acts.
    ''' </summary>
    Public Sub Timer42_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer42.Tick
        Try
            Dim i As Integer

            ' An empty UserInputSeconds2 means no threshold, so PlayStime2 is not read and the
            ' first tick that sees the checkbox checked triggers the hand-off.
            If UserInputSeconds2.Text = "" Then

                If FadeOutInScnds.CheckState = CheckState.Checked Then
                    ' Timer25 is started and Timer42 stopped before any step that can fail. The
                    ' hand-off therefore runs at most once until Timer42 is enabled again, even if
                    ' both copies of the sequence below throw.
                    Timer25.Start()
                    Timer42.Stop()

                    Try
                        Timer1.Stop()
                        Timer7.Stop()
                        ' Setting the Windows Media Player control's URL to an empty string
                        ' unloads the current media. The Play/Pause picture swap then makes the
                        ' buttons match a stopped player.
                        Me.cmplayer1.URL = ""
                        playselec1.Visible = True
                        Pause1.Visible = False

                        ' Player 8 goes to full volume only when its auto-volume box is checked.
                        ' TrackBar8 is set first and its value is copied into settings.volume,
                        ' which runs from 0 to 100. If TrackBar8's Maximum is below 100, the
                        ' assignment throws and control moves to the Catch copy.
                        If CheckBoxPly8AutVol.CheckState = CheckState.Checked Then

                            TrackBar8.Value = 100
                            cmplayer8.settings.volume = TrackBar8.Value
                        End If

                        ' Wrap-around advance. With 5 items and index 2, 3 < 5 holds, so index 3
                        ' is selected. With index 4, 5 < 5 fails and index 0 is chosen. With
                        ' nothing selected (-1), 0 < Count holds and the first item is selected.
                        If ChordsDJList1.SelectedIndex + 1 < ChordsDJList1.Items.Count Then
                            i = ChordsDJList1.SelectedIndex
                            ChordsDJList1.SelectedIndex = i + 1
                        Else
                            ChordsDJList1.SelectedIndex = "0"
                        End If
                    Catch

                        ' The Catch repeats the whole sequence, so a failure partway through still
                        ' leaves player 1 stopped and its list advanced. On an empty
                        ' ChordsDJList1, selecting index 0 throws here as well, and that exception
                        ' ends in the outer Catch.
                        Timer1.Stop()
                        Timer7.Stop()
                        Me.cmplayer1.URL = ""
                        playselec1.Visible = True
                        Pause1.Visible = False
                        ' playState is read straight after the URL is cleared. Timer33 starts only
                        ' if the control already reports wmppsStopped at that moment, and only
                        ' this Catch copy makes that check.
                        If cmplayer1.playState = WMPLib.WMPPlayState.wmppsStopped Then
                            Timer33.Start()
                        End If
                        If CheckBoxPly8AutVol.CheckState = CheckState.Checked Then

                            TrackBar8.Value = 100
                            cmplayer8.settings.volume = TrackBar8.Value
                        End If

                        If ChordsDJList1.SelectedIndex + 1 < ChordsDJList1.Items.Count Then
                            i = ChordsDJList1.SelectedIndex
                            ChordsDJList1.SelectedIndex = i + 1
                        Else
                            ChordsDJList1.SelectedIndex = "0"
                        End If

                    End Try
                End If
            Else

                ' Both texts go through CDbl with the current culture. For example, PlayStime2
                ' "4.5" and UserInputSeconds2 "5" give 4.5 <= 5, which triggers. Non-numeric text
                ' in either box makes CDbl throw InvalidCastException. The outer Catch drops it,
                ' and Timer42, still running, tries again on the next tick.
                If (CDbl(PlayStime2.Text) <= CDbl(UserInputSeconds2.Text)) Then

                    If FadeOutInScnds.CheckState = CheckState.Checked Then
                        Timer25.Start()
                        Timer42.Stop()

                        ' This is the same stop, unload, volume and advance sequence as the
                        ' empty-seconds branch, done once the threshold is reached.
                        Try
                            Timer1.Stop()
                            Timer7.Stop()
                            Me.cmplayer1.URL = ""
                            playselec1.Visible = True
                            Pause1.Visible = False

                            If CheckBoxPly8AutVol.CheckState = CheckState.Checked Then

                                TrackBar8.Value = 100
                                cmplayer8.settings.volume = TrackBar8.Value
                            End If

                            If ChordsDJList1.SelectedIndex + 1 < ChordsDJList1.Items.Count Then
                                i = ChordsDJList1.SelectedIndex
                                ChordsDJList1.SelectedIndex = i + 1
                            Else
                                ChordsDJList1.SelectedIndex = "0"
                            End If
                        Catch
                            ' This Catch copy repeats the sequence after a failure but, unlike the
                            ' Catch in the empty-seconds branch, never starts Timer33.
                            Timer1.Stop()
                            Timer7.Stop()
                            Me.cmplayer1.URL = ""
                            playselec1.Visible = True
                            Pause1.Visible = False

                            If CheckBoxPly8AutVol.CheckState = CheckState.Checked Then

                                TrackBar8.Value = 100
                                cmplayer8.settings.volume = TrackBar8.Value
                            End If

                            If ChordsDJList1.SelectedIndex + 1 < ChordsDJList1.Items.Count Then
                                i = ChordsDJList1.SelectedIndex
                                ChordsDJList1.SelectedIndex = i + 1
                            Else
                                ChordsDJList1.SelectedIndex = "0"
                            End If

                        End Try

                    End If

                End If
            End If
        Catch
        End Try
    End Sub


    ''' <summary>
    ''' The same hand-off for player 2: Timer26 starts, Timer43 stops, Timer2 and Timer8 stop,
    ''' cmplayer2 is cleared and ChordsDJList2 advances. The trigger reads PlayStime3, and player
    ''' 1's volume is lifted through CreatePic15.TrackBar1.
    ''' </summary>
    Public Sub Timer43_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer43.Tick
        Try
            Dim i As Integer
            ' With UserInputSeconds2 empty, FadeOutInScnds is not checked here, so the hand-off
            ' happens on the first tick whatever the checkbox state.
            If UserInputSeconds2.Text = "" Then

                Timer26.Start()
                Timer43.Stop()
                Try
                    Timer2.Stop()
                    Timer8.Stop()

                    cmplayer2.URL = ""

                    playselec2.Visible = True
                    Pause2.Visible = False

                    ' CreatePic15.TrackBar1 is set to 100 first, and its value is then written to
                    ' cmplayer1.settings.volume, so the bar and the player both end at 100.
                    If CheckBoxPly1AutVol.CheckState = CheckState.Checked Then

                        CreatePic15.TrackBar1.Value = 100
                        Me.cmplayer1.settings.volume =
                            CreatePic15.TrackBar1.Value
                    End If


                    ' With 3 items and index 2, 3 < 3 fails and the selection goes back to index
                    ' 0.
                    If ChordsDJList2.SelectedIndex + 1 < ChordsDJList2.Items.Count Then
                        i = ChordsDJList2.SelectedIndex
                        ChordsDJList2.SelectedIndex = i + 1
                    Else
                        ChordsDJList2.SelectedIndex = "0"
                    End If

                Catch
                    ' The Catch copy runs only after the Try above threw, and it repeats steps
                    ' that may already have run. A second failure, such as selecting index 0 on an
                    ' empty ChordsDJList2, goes to the outer Catch with Timer43 already stopped.
                    Timer2.Stop()
                    Timer8.Stop()

                    cmplayer2.URL = ""

                    playselec2.Visible = True
                    Pause2.Visible = False

                    If CheckBoxPly1AutVol.CheckState = CheckState.Checked Then

                        CreatePic15.TrackBar1.Value = 100
                        Me.cmplayer1.settings.volume =
                            CreatePic15.TrackBar1.Value
                    End If

                    If ChordsDJList2.SelectedIndex + 1 < ChordsDJList2.Items.Count Then
                        i = ChordsDJList2.SelectedIndex
                        ChordsDJList2.SelectedIndex = i + 1
                    Else
                        ChordsDJList2.SelectedIndex = "0"
                    End If


                End Try
            Else
                ' AndAlso tests FadeOutInScnds only after both CDbl calls succeed. For example,
                ' PlayStime3 "10" and UserInputSeconds2 "8" give 10 <= 8, which is false, so this
                ' tick does nothing and the next tick tests again.
                If (CDbl(PlayStime3.Text) <= CDbl(UserInputSeconds2.Text)) AndAlso FadeOutInScnds.CheckState = CheckState.Checked Then
                    Timer26.Start()
                    Timer43.Stop()
                    Try
                        Timer2.Stop()
                        Timer8.Stop()

                        cmplayer2.URL = ""

                        playselec2.Visible = True
                        Pause2.Visible = False

                        If CheckBoxPly1AutVol.CheckState = CheckState.Checked Then

                            CreatePic15.TrackBar1.Value = 100
                            Me.cmplayer1.settings.volume =
                                CreatePic15.TrackBar1.Value
                        End If

                        If ChordsDJList2.SelectedIndex + 1 < ChordsDJList2.Items.Count Then
                            i = ChordsDJList2.SelectedIndex
                            ChordsDJList2.SelectedIndex = i + 1
                        Else
                            ChordsDJList2.SelectedIndex = "0"
                        End If

                    Catch

                        ' Second copy of the sequence for player 2. Stopping timers that are
                        ' already stopped and clearing an empty URL again leave the same end
                        ' state.
                        Timer2.Stop()
                        Timer8.Stop()

                        cmplayer2.URL = ""

                        playselec2.Visible = True
                        Pause2.Visible = False

                        If CheckBoxPly1AutVol.CheckState = CheckState.Checked Then

                            CreatePic15.TrackBar1.Value = 100
                            Me.cmplayer1.settings.volume =
                                CreatePic15.TrackBar1.Value
                        End If

                        If ChordsDJList2.SelectedIndex + 1 < ChordsDJList2.Items.Count Then
                            i = ChordsDJList2.SelectedIndex
                            ChordsDJList2.SelectedIndex = i + 1
                        Else
                            ChordsDJList2.SelectedIndex = "0"
                        End If

                    End Try
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The hand-off for player 3: Timer27 starts, Timer44 stops, Timer3 and Timer9 stop and
    ''' cmplayer3 is cleared. The trigger reads PlayStime4, and player 2's auto-volume box controls
    ''' TrackBar2.
    ''' </summary>
    Public Sub Timer44_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer44.Tick
        Try
            Dim i As Integer
            If UserInputSeconds2.Text = "" Then

                Timer27.Start()
                Timer44.Stop()
                Try
                    Timer3.Stop()
                    Timer9.Stop()

                    cmplayer3.URL = ""

                    playselec3.Visible = True
                    Pause3.Visible = False
                    ' Only TrackBar2.Value is set to 100; no player's settings.volume is written
                    ' in this method. With the box unchecked, TrackBar2 keeps its current value.
                    If CheckBoxPly2AutVol.CheckState = CheckState.Checked Then

                        TrackBar2.Value = 100

                    End If
                    ' With a one-item list, index 0 gives 1 < 1, which fails, so index 0 is
                    ' selected again and the list stays on the same entry.
                    If ChordsDJList3.SelectedIndex + 1 < ChordsDJList3.Items.Count Then
                        i = ChordsDJList3.SelectedIndex
                        ChordsDJList3.SelectedIndex = i + 1
                    Else
                        ChordsDJList3.SelectedIndex = "0"
                    End If

                Catch
                    ' The Catch copy repeats the player 3 sequence. An exception here reaches the
                    ' outer Catch and is dropped.
                    Timer3.Stop()
                    Timer9.Stop()

                    cmplayer3.URL = ""

                    playselec3.Visible = True
                    Pause3.Visible = False
                    If CheckBoxPly2AutVol.CheckState = CheckState.Checked Then

                        TrackBar2.Value = 100

                    End If

                    If ChordsDJList3.SelectedIndex + 1 < ChordsDJList3.Items.Count Then
                        i = ChordsDJList3.SelectedIndex
                        ChordsDJList3.SelectedIndex = i + 1
                    Else
                        ChordsDJList3.SelectedIndex = "0"
                    End If

                End Try
            Else
                ' For example, PlayStime4 "3" and UserInputSeconds2 "3" give 3 <= 3, which
                ' triggers, because equality counts as reached.
                If (CDbl(PlayStime4.Text) <= CDbl(UserInputSeconds2.Text)) AndAlso FadeOutInScnds.CheckState = CheckState.Checked Then

                    Timer27.Start()
                    Timer44.Stop()
                    Try
                        Timer3.Stop()
                        Timer9.Stop()

                        cmplayer3.URL = ""

                        playselec3.Visible = True
                        Pause3.Visible = False
                        If CheckBoxPly2AutVol.CheckState = CheckState.Checked Then

                            TrackBar2.Value = 100

                        End If
                        If ChordsDJList3.SelectedIndex + 1 < ChordsDJList3.Items.Count Then
                            i = ChordsDJList3.SelectedIndex
                            ChordsDJList3.SelectedIndex = i + 1
                        Else
                            ChordsDJList3.SelectedIndex = "0"
                        End If

                    Catch

                        ' The Catch copy for the seconds branch matches the one for the empty
                        ' branch step for step.
                        Timer3.Stop()
                        Timer9.Stop()

                        cmplayer3.URL = ""

                        playselec3.Visible = True
                        Pause3.Visible = False
                        If CheckBoxPly2AutVol.CheckState = CheckState.Checked Then

                            TrackBar2.Value = 100

                        End If

                        If ChordsDJList3.SelectedIndex + 1 < ChordsDJList3.Items.Count Then
                            i = ChordsDJList3.SelectedIndex
                            ChordsDJList3.SelectedIndex = i + 1
                        Else
                            ChordsDJList3.SelectedIndex = "0"
                        End If

                    End Try
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The hand-off for player 4: Timer28 starts, Timer45 stops, Timer4 and Timer10 stop and
    ''' cmplayer4 is cleared. The trigger reads PlayStime5, and TrackBar3 is lifted for player 3.
    ''' </summary>
    Public Sub Timer45_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer45.Tick
        Try
            Dim i As Integer
            ' An empty UserInputSeconds2 triggers at once without reading PlayStime5 or
            ' FadeOutInScnds.
            If UserInputSeconds2.Text = "" Then

                Timer28.Start()
                Timer45.Stop()
                Try
                    Timer4.Stop()
                    Timer10.Stop()

                    cmplayer4.URL = ""
                    playselec4.Visible = True
                    Pause4.Visible = False
                    ' TrackBar3 is set to 100 only when CheckBoxPly3AutVol is checked; otherwise
                    ' it keeps its current value.
                    If CheckBoxPly3AutVol.CheckState = CheckState.Checked Then

                        TrackBar3.Value = 100

                    End If

                    ' Index 0 of 4 gives 1 < 4, so index 1 is selected.
                    If ChordsDJList4.SelectedIndex + 1 < ChordsDJList4.Items.Count Then
                        i = ChordsDJList4.SelectedIndex
                        ChordsDJList4.SelectedIndex = i + 1
                    Else
                        ChordsDJList4.SelectedIndex = "0"
                    End If
                Catch
                    ' The Catch copy repeats every step, including the advance of ChordsDJList4.
                    Timer4.Stop()
                    Timer10.Stop()

                    cmplayer4.URL = ""
                    playselec4.Visible = True
                    Pause4.Visible = False
                    If CheckBoxPly3AutVol.CheckState = CheckState.Checked Then

                        TrackBar3.Value = 100

                    End If

                    If ChordsDJList4.SelectedIndex + 1 < ChordsDJList4.Items.Count Then
                        i = ChordsDJList4.SelectedIndex
                        ChordsDJList4.SelectedIndex = i + 1
                    Else
                        ChordsDJList4.SelectedIndex = "0"
                    End If
                End Try
            Else

                ' Unparsable text in PlayStime5 or UserInputSeconds2 leaves Timer45 running and
                ' untriggered until both parse.
                If (CDbl(PlayStime5.Text) <= CDbl(UserInputSeconds2.Text)) AndAlso FadeOutInScnds.CheckState = CheckState.Checked Then
                    Timer28.Start()
                    Timer45.Stop()
                    Try
                        Timer4.Stop()
                        Timer10.Stop()

                        cmplayer4.URL = ""
                        playselec4.Visible = True
                        Pause4.Visible = False
                        If CheckBoxPly3AutVol.CheckState = CheckState.Checked Then

                            TrackBar3.Value = 100

                        End If

                        If ChordsDJList4.SelectedIndex + 1 < ChordsDJList4.Items.Count Then
                            i = ChordsDJList4.SelectedIndex
                            ChordsDJList4.SelectedIndex = i + 1
                        Else
                            ChordsDJList4.SelectedIndex = "0"
                        End If
                    Catch
                        ' Catch copy for the seconds branch; a second exception ends in the outer
                        ' Catch.
                        Timer4.Stop()
                        Timer10.Stop()

                        cmplayer4.URL = ""
                        playselec4.Visible = True
                        Pause4.Visible = False
                        If CheckBoxPly3AutVol.CheckState = CheckState.Checked Then

                            TrackBar3.Value = 100

                        End If

                        If ChordsDJList4.SelectedIndex + 1 < ChordsDJList4.Items.Count Then
                            i = ChordsDJList4.SelectedIndex
                            ChordsDJList4.SelectedIndex = i + 1
                        Else
                            ChordsDJList4.SelectedIndex = "0"
                        End If
                    End Try
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The hand-off for player 5: Timer29 starts, Timer46 stops, Timer5 and Timer11 stop and
    ''' cmplayer5 is cleared. The trigger reads PlayStime6, and TrackBar4 is lifted for player 4.
    ''' </summary>
    Public Sub Timer46_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer46.Tick
        Try
            Dim i As Integer
            If UserInputSeconds2.Text = "" Then

                Timer29.Start()
                Timer46.Stop()
                Try
                    Timer5.Stop()
                    Timer11.Stop()

                    cmplayer5.URL = ""
                    playselec5.Visible = True
                    Pause5.Visible = False
                    ' TrackBar4 goes to 100 only when CheckBoxPly4AutVol is checked.
                    If CheckBoxPly4AutVol.CheckState = CheckState.Checked Then

                        TrackBar4.Value = 100

                    End If

                    ' With nothing selected, -1 + 1 = 0 is below any non-zero count, so the first
                    ' item is selected.
                    If ChordsDJList5.SelectedIndex + 1 < ChordsDJList5.Items.Count Then
                        i = ChordsDJList5.SelectedIndex
                        ChordsDJList5.SelectedIndex = i + 1
                    Else
                        ChordsDJList5.SelectedIndex = "0"
                    End If

                Catch
                    ' The Catch copy repeats the player 5 sequence unchanged.
                    Timer5.Stop()
                    Timer11.Stop()

                    cmplayer5.URL = ""
                    playselec5.Visible = True
                    Pause5.Visible = False
                    If CheckBoxPly4AutVol.CheckState = CheckState.Checked Then

                        TrackBar4.Value = 100

                    End If
                    If ChordsDJList5.SelectedIndex + 1 < ChordsDJList5.Items.Count Then
                        i = ChordsDJList5.SelectedIndex
                        ChordsDJList5.SelectedIndex = i + 1
                    Else
                        ChordsDJList5.SelectedIndex = "0"
                    End If
                End Try
            Else
                ' For example, PlayStime6 "2.5" and UserInputSeconds2 "2" give 2.5 <= 2, which is
                ' false, so nothing happens yet.
                If (CDbl(PlayStime6.Text) <= CDbl(UserInputSeconds2.Text)) AndAlso FadeOutInScnds.CheckState = CheckState.Checked Then

                    Timer29.Start()
                    Timer46.Stop()
                    Try
                        Timer5.Stop()
                        Timer11.Stop()

                        cmplayer5.URL = ""
                        playselec5.Visible = True
                        Pause5.Visible = False
                        If CheckBoxPly4AutVol.CheckState = CheckState.Checked Then

                            TrackBar4.Value = 100

                        End If

                        If ChordsDJList5.SelectedIndex + 1 < ChordsDJList5.Items.Count Then
                            i = ChordsDJList5.SelectedIndex
                            ChordsDJList5.SelectedIndex = i + 1
                        Else
                            ChordsDJList5.SelectedIndex = "0"
                        End If

                    Catch
                        ' Catch copy for the seconds branch of player 5.
                        Timer5.Stop()
                        Timer11.Stop()

                        cmplayer5.URL = ""
                        playselec5.Visible = True
                        Pause5.Visible = False
                        If CheckBoxPly4AutVol.CheckState = CheckState.Checked Then

                            TrackBar4.Value = 100

                        End If

                        If ChordsDJList5.SelectedIndex + 1 < ChordsDJList5.Items.Count Then
                            i = ChordsDJList5.SelectedIndex
                            ChordsDJList5.SelectedIndex = i + 1
                        Else
                            ChordsDJList5.SelectedIndex = "0"
                        End If
                    End Try
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The hand-off for player 6: Timer30 starts, Timer47 stops, Timer6 and Timer12 stop and
    ''' cmplayer6 is cleared. The trigger reads PlayStime7, and TrackBar5 is lifted for player 5.
    ''' </summary>
    Public Sub Timer47_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer47.Tick
        Try
            Dim i As Integer
            If UserInputSeconds2.Text = "" Then

                ' Timer30 starts and Timer47 stops before the guarded steps, so the hand-off fires
                ' only once even if those steps throw.
                Timer30.Start()
                Timer47.Stop()

                Try

                    Timer6.Stop()
                    Timer12.Stop()

                    cmplayer6.URL = ""
                    playselec6.Visible = True
                    Pause6.Visible = False
                    ' TrackBar5 is set to 100 only when CheckBoxPly5AutVol is checked.
                    If CheckBoxPly5AutVol.CheckState = CheckState.Checked Then

                        TrackBar5.Value = 100

                    End If

                    ' With 6 items and index 5, 6 < 6 fails and the selection wraps to index 0.
                    If ChordsDJList6.SelectedIndex + 1 < ChordsDJList6.Items.Count Then
                        i = ChordsDJList6.SelectedIndex
                        ChordsDJList6.SelectedIndex = i + 1
                    Else
                        ChordsDJList6.SelectedIndex = "0"
                    End If
                Catch
                    ' The Catch copy repeats every step for player 6.
                    Timer6.Stop()
                    Timer12.Stop()

                    cmplayer6.URL = ""
                    playselec6.Visible = True
                    Pause6.Visible = False
                    If CheckBoxPly5AutVol.CheckState = CheckState.Checked Then

                        TrackBar5.Value = 100

                    End If
                    If ChordsDJList6.SelectedIndex + 1 < ChordsDJList6.Items.Count Then
                        i = ChordsDJList6.SelectedIndex
                        ChordsDJList6.SelectedIndex = i + 1
                    Else
                        ChordsDJList6.SelectedIndex = "0"
                    End If
                End Try
            Else
                ' The comparison needs both values numeric and FadeOutInScnds checked; any failing
                ' CDbl goes to the outer Catch.
                If (CDbl(PlayStime7.Text) <= CDbl(UserInputSeconds2.Text)) AndAlso FadeOutInScnds.CheckState = CheckState.Checked Then
                    Timer30.Start()
                    Timer47.Stop()
                    Try
                        Timer6.Stop()
                        Timer12.Stop()

                        cmplayer6.URL = ""
                        playselec6.Visible = True
                        Pause6.Visible = False
                        If CheckBoxPly5AutVol.CheckState = CheckState.Checked Then

                            TrackBar5.Value = 100

                        End If

                        If ChordsDJList6.SelectedIndex + 1 < ChordsDJList6.Items.Count Then
                            i = ChordsDJList6.SelectedIndex
                            ChordsDJList6.SelectedIndex = i + 1
                        Else
                            ChordsDJList6.SelectedIndex = "0"
                        End If

                    Catch
                        ' Catch copy for the seconds branch of player 6. A throw here, such as on
                        ' an empty ChordsDJList6, ends in the outer Catch.
                        Timer6.Stop()
                        Timer12.Stop()

                        cmplayer6.URL = ""
                        playselec6.Visible = True
                        Pause6.Visible = False
                        If CheckBoxPly5AutVol.CheckState = CheckState.Checked Then

                            TrackBar5.Value = 100

                        End If

                        If ChordsDJList6.SelectedIndex + 1 < ChordsDJList6.Items.Count Then
                            i = ChordsDJList6.SelectedIndex
                            ChordsDJList6.SelectedIndex = i + 1
                        Else
                            ChordsDJList6.SelectedIndex = "0"
                        End If
                    End Try
                End If
            End If
        Catch
        End Try
    End Sub
#End Region
End Class
