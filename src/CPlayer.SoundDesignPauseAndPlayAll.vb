' Drives the eight playlist slots of the Create area together: per-slot volume sliders and pause
' boxes, a Play All button, a Stop All button and the end-of-track poll for slot 2. Each slot N
' pairs CreateListBoxN, SoundMediaTrackBarN, MutePlayerN and SelQtyN with one player (slot 1
' CreatePic1, slot 2 PLAYLISTCOLOR, slots 3 to 8 CreatePic11 through CreatePic16) and two timers,
' Timer109+N and Timer117+N. Play All loads each slot's selected or randomly chosen item into its
' player and starts that slot's timers. Timer111's tick then watches slot 2's player and, once it
' reports stopped, loads a repeated, random or next item, or hands over to slot 3 when the list
' runs out and CreateAutoDJ is checked. Stop All stops the timers before resetting each player,
' and every handler wraps its work in Try/Catch, several using the exception as the signal that a
' list is exhausted.
Option Compare Text
Option Strict Off
Imports System
Imports System.Drawing.Image
Imports System.Security.AccessControl
Imports System.Drawing.Printing
Imports System.Timers
Imports WMPLib
Imports System.Runtime.InteropServices.Marshal
Imports System.Threading.Thread
Imports System.Runtime.InteropServices
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Copies the slider value straight into slot 6's player volume; any exception is swallowed and
    ''' the volume is simply left as it was.
    ''' </summary>
    Sub SoundMediaTrackBar6_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SoundMediaTrackBar6.Scroll
        'CreatePic14
        Try
            CreatePic14.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar6.Value
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Same as the slot 6 slider, but for slot 7's CreatePic15 player.
    ''' </summary>
    Sub SoundMediaTrackBar7_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SoundMediaTrackBar7.Scroll
        'CreatePic15
        Try
            CreatePic15.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar7.Value
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Slot 8 reaches its player through cmplayer1 on CreatePic16 rather than
    ''' AxWindowsMediaPlayer1, the same member Play All and Stop All use for this slot.
    ''' </summary>
    Sub SoundMediaTrackBar8_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SoundMediaTrackBar8.Scroll
        Try
            CreatePic16.cmplayer1.settings.volume = SoundMediaTrackBar8.Value
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Checking pauses slot 2's PLAYLISTCOLOR player and unchecking resumes it; the other pause
    ''' boxes repeat this for their own slots.
    ''' </summary>
    Sub PauseSound2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PauseSound2.CheckedChanged
        Try
            If PauseSound2.CheckState = CheckState.Checked Then
                ' A stopped player is left alone, so checking the box while nothing plays changes
                ' nothing except the box itself.
                If PLAYLISTCOLOR.AxWindowsMediaPlayer1.playState = WMPPlayState.wmppsStopped Then
                    Exit Sub
                End If
                PLAYLISTCOLOR.AxWindowsMediaPlayer1.Ctlcontrols.pause()
            Else
                ' Unchecking calls play whatever the player's current state is.
                PLAYLISTCOLOR.AxWindowsMediaPlayer1.Ctlcontrols.play()
            End If
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Same pause and resume rule for slot 3's CreatePic11 player.
    ''' </summary>
    Sub PauseSound3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PauseSound3.CheckedChanged

        Try
            If PauseSound3.CheckState = CheckState.Checked Then
                If CreatePic11.AxWindowsMediaPlayer1.playState = WMPPlayState.wmppsStopped Then
                    Exit Sub
                End If
                CreatePic11.AxWindowsMediaPlayer1.Ctlcontrols.pause()
            Else

                CreatePic11.AxWindowsMediaPlayer1.Ctlcontrols.play()
            End If
        Catch
        End Try

    End Sub
    ''' <summary>
    ''' Same pause and resume rule for slot 4's CreatePic12 player.
    ''' </summary>
    Sub PauseSound4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PauseSound4.CheckedChanged
        Try
            If PauseSound4.CheckState = CheckState.Checked Then
                If CreatePic12.AxWindowsMediaPlayer1.playState = WMPPlayState.wmppsStopped Then
                    Exit Sub
                End If
                CreatePic12.AxWindowsMediaPlayer1.Ctlcontrols.pause()

            Else
                CreatePic12.AxWindowsMediaPlayer1.Ctlcontrols.play()

            End If
        Catch
        End Try


    End Sub
    ''' <summary>
    ''' Same pause and resume rule for slot 5's CreatePic13 player.
    ''' </summary>
    Sub PauseSound5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PauseSound5.CheckedChanged
        Try
            If PauseSound5.CheckState = CheckState.Checked Then
                If CreatePic13.AxWindowsMediaPlayer1.playState = WMPPlayState.wmppsStopped Then
                    Exit Sub
                End If
                CreatePic13.AxWindowsMediaPlayer1.Ctlcontrols.pause()

            Else
                CreatePic13.AxWindowsMediaPlayer1.Ctlcontrols.play()

            End If
        Catch

        End Try

    End Sub
    ''' <summary>
    ''' Same pause and resume rule for slot 6's CreatePic14 player.
    ''' </summary>
    Sub PauseSound6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PauseSound6.CheckedChanged
        'CreatePic14
        Try
            If PauseSound6.CheckState = CheckState.Checked Then
                If CreatePic14.AxWindowsMediaPlayer1.playState = WMPPlayState.wmppsStopped Then
                    Exit Sub
                End If

                CreatePic14.AxWindowsMediaPlayer1.Ctlcontrols.pause()

            Else

                CreatePic14.AxWindowsMediaPlayer1.Ctlcontrols.play()

            End If
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Same pause and resume rule for slot 7's CreatePic15 player.
    ''' </summary>
    Sub PauseSound7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PauseSound7.CheckedChanged
        'CreatePic15
        Try

            If PauseSound7.CheckState = CheckState.Checked Then
                If CreatePic15.AxWindowsMediaPlayer1.playState = WMPPlayState.wmppsStopped Then
                    Exit Sub
                End If
                CreatePic15.AxWindowsMediaPlayer1.Ctlcontrols.pause()

            Else

                CreatePic15.AxWindowsMediaPlayer1.Ctlcontrols.play()

            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Slot 8 uses cmplayer1 on CreatePic16, matching its volume slider and the Play All and Stop
    ''' All code.
    ''' </summary>
    Sub PauseSound8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PauseSound8.CheckedChanged
        'CreatePic16
        Try
            If PauseSound8.CheckState = CheckState.Checked Then
                If CreatePic16.cmplayer1.playState = WMPPlayState.wmppsStopped Then
                    Exit Sub
                End If
                CreatePic16.cmplayer1.Ctlcontrols.pause()
            Else
                CreatePic16.cmplayer1.Ctlcontrols.play()
            End If
        Catch

        End Try

    End Sub
    ''' <summary>
    ''' Starts slots 1 to 8 in order, but only when SelectAllCheckBox is checked. Each slot with a
    ''' selected list item is unmuted, optionally given a random selection, loaded into its player
    ''' at its slider's volume, and has its two timers started.
    ''' </summary>
    Sub StartAllCreatePlayers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartAllCreatePlayers.Click
        Try
            If SelectAllCheckBox.CheckState = CheckState.Checked Then
                Try
                    ' Slot 1 only loads and starts its timers when the pop-out video option on
                    ' PictureFrameSizer is checked.
                    If PictureFrameSizer.PopOutVideoInt.CheckState = CheckState.Checked Then
                        If CreateListBox1.SelectedIndex >= 0 Then
                            MutePlayer1.CheckState = CheckState.Unchecked


                            If PlayInRndmMode.CheckState = CheckState.Checked Then


                                Dim indexlen As Integer
                                ' Each New Random is seeded from a new Guid hash, so instances
                                ' created in the same tick still give independent values.
                                Dim rdm1 As New Random(Guid.NewGuid().GetHashCode())
                                ' With Option Strict Off the text is converted to Integer, and
                                ' Next excludes its upper bound; for example SelQty1 "5" yields an
                                ' index from 0 to 4. Empty or non-numeric text throws, which sends
                                ' control to the Catch below.
                                indexlen = rdm1.Next(0, SelQty1.Text)
                                CreateListBox1.SelectedIndex = indexlen
                                ' The URL is assigned only while CreatePic1 is shown, but Timer110
                                ' and Timer118 are started either way.
                                If CreatePic1.Visible Then
                                    CreatePic1.CoverPageMediaPlayer.settings.volume = SoundMediaTrackBar1.Value
                                    CreatePic1.CoverPageMediaPlayer.URL = CreateListBox1.SelectedItem
                                End If
                                Timer110.Start()
                                Timer118.Start()

                            Else

                                If CreatePic1.Visible Then
                                    CreatePic1.CoverPageMediaPlayer.settings.volume = SoundMediaTrackBar1.Value
                                    CreatePic1.CoverPageMediaPlayer.URL = CreateListBox1.SelectedItem
                                End If
                                Timer110.Start()
                                Timer118.Start()
                            End If

                        End If
                    Else
                        ' Without the pop-out option, slot 1 is only unmuted and possibly given a
                        ' random selection; no URL is loaded and its timers are not started.
                        If CreateListBox1.SelectedIndex >= 0 Then
                            MutePlayer1.CheckState = CheckState.Unchecked


                            If PlayInRndmMode.CheckState = CheckState.Checked Then


                                Dim indexlen As Integer
                                Dim rdm1 As New Random(Guid.NewGuid().GetHashCode())
                                indexlen = rdm1.Next(0, SelQty1.Text)
                                CreateListBox1.SelectedIndex = indexlen
                            End If
                        End If

                    End If
                Catch
                    ' Recovery for slot 1 moves the selection one step forward instead; from no
                    ' selection (-1) it lands on 0. If the step reaches the item count, for
                    ' example 4 items at index 3, the setter throws again from inside this Catch,
                    ' and the outer Catch then exits with slots 2 to 8 not started.
                    If PictureFrameSizer.PopOutVideoInt.CheckState = CheckState.Checked Then
                        ' The text is converted to a number for the comparison, so empty text also
                        ' throws here.
                        If SelQty1.Text > 0 Then
                            CreateListBox1.SelectedIndex = CreateListBox1.SelectedIndex + 1
                            If CreatePic1.Visible Then
                                CreatePic1.CoverPageMediaPlayer.settings.volume = SoundMediaTrackBar1.Value
                                CreatePic1.CoverPageMediaPlayer.URL = CreateListBox1.SelectedItem
                            End If
                            Timer110.Start()
                            Timer118.Start()
                        Else
                            Timer110.Stop()
                            Timer118.Stop()
                        End If
                    ElseIf SelQty1.Text > 0 Then
                        CreateListBox1.SelectedIndex = CreateListBox1.SelectedIndex + 1
                        Timer110.Start()
                        Timer118.Start()
                    Else
                        Timer110.Stop()
                        Timer118.Stop()
                    End If
                End Try


                ' Slots 2 to 8 follow one pattern and run in order. An exception in any of them
                ' jumps to the outer Catch, so for example a failure in slot 4 leaves slots 5 to 8
                ' unstarted.
                If CreateListBox2.SelectedIndex >= 0 Then

                    MutePlayer2.CheckState = CheckState.Unchecked
                    If PlayInRndmMode.CheckState = CheckState.Checked Then
                        Dim indexlen As Integer
                        Dim rdm2 As New Random(Guid.NewGuid().GetHashCode())
                        ' Same exclusive range as slot 1: SelQty2 "3" gives 0, 1 or 2.
                        indexlen = rdm2.Next(0, SelQty2.Text)
                        CreateListBox2.SelectedIndex = indexlen

                        ' The volume is applied before the URL so that the newly loaded media
                        ' opens at the slider's level.
                        PLAYLISTCOLOR.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar2.Value

                        PLAYLISTCOLOR.AxWindowsMediaPlayer1.URL = CreateListBox2.SelectedItem

                        ' Timer111 then polls this player and picks the next item once it stops;
                        ' Timer119 is started alongside it.
                        Timer111.Start()
                        Timer119.Start()
                    Else

                        PLAYLISTCOLOR.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar2.Value

                        PLAYLISTCOLOR.AxWindowsMediaPlayer1.URL = CreateListBox2.SelectedItem

                        Timer111.Start()
                        Timer119.Start()
                    End If
                End If
                ' Slot 3 drives CreatePic11 with Timer112 and Timer120.
                If CreateListBox3.SelectedIndex >= 0 Then
                    MutePlayer3.CheckState = CheckState.Unchecked
                    If PlayInRndmMode.CheckState = CheckState.Checked Then
                        Dim indexlen As Integer
                        Dim rdm3 As New Random(Guid.NewGuid().GetHashCode())
                        indexlen = rdm3.Next(0, SelQty3.Text)
                        CreateListBox3.SelectedIndex = indexlen


                        CreatePic11.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar3.Value


                        CreatePic11.AxWindowsMediaPlayer1.URL = CreateListBox3.SelectedItem
                        Timer112.Start()
                        Timer120.Start()
                    Else

                        CreatePic11.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar3.Value


                        CreatePic11.AxWindowsMediaPlayer1.URL = CreateListBox3.SelectedItem
                        Timer112.Start()
                        Timer120.Start()
                    End If
                End If
                ' Slot 4 drives CreatePic12 with Timer113 and Timer121.
                If CreateListBox4.SelectedIndex >= 0 Then
                    MutePlayer4.CheckState = CheckState.Unchecked
                    If PlayInRndmMode.CheckState = CheckState.Checked Then
                        Dim indexlen As Integer
                        Dim rdm4 As New Random(Guid.NewGuid().GetHashCode())
                        indexlen = rdm4.Next(0, SelQty4.Text)
                        CreateListBox4.SelectedIndex = indexlen
                        CreatePic12.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar4.Value

                        CreatePic12.AxWindowsMediaPlayer1.URL = CreateListBox4.SelectedItem

                        Timer113.Start()
                        Timer121.Start()
                    Else
                        CreatePic12.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar4.Value

                        CreatePic12.AxWindowsMediaPlayer1.URL = CreateListBox4.SelectedItem

                        Timer113.Start()
                        Timer121.Start()
                    End If
                End If
                ' Slot 5 drives CreatePic13 with Timer114 and Timer122.
                If CreateListBox5.SelectedIndex >= 0 Then
                    MutePlayer5.CheckState = CheckState.Unchecked
                    If PlayInRndmMode.CheckState = CheckState.Checked Then
                        Dim indexlen As Integer
                        Dim rdm5 As New Random(Guid.NewGuid().GetHashCode())
                        indexlen = rdm5.Next(0, SelQty5.Text)
                        CreateListBox5.SelectedIndex = indexlen

                        CreatePic13.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar5.Value

                        CreatePic13.AxWindowsMediaPlayer1.URL = CreateListBox5.SelectedItem
                        Timer114.Start()
                        Timer122.Start()
                    Else
                        CreatePic13.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar5.Value

                        CreatePic13.AxWindowsMediaPlayer1.URL = CreateListBox5.SelectedItem

                        Timer114.Start()
                        Timer122.Start()
                    End If
                End If
                ' Slot 6 drives CreatePic14 with Timer115 and Timer123.
                If CreateListBox6.SelectedIndex >= 0 Then
                    MutePlayer6.CheckState = CheckState.Unchecked
                    If PlayInRndmMode.CheckState = CheckState.Checked Then
                        Dim indexlen As Integer
                        Dim rdm6 As New Random(Guid.NewGuid().GetHashCode())
                        indexlen = rdm6.Next(0, SelQty6.Text)
                        CreateListBox6.SelectedIndex = indexlen
                        'CreatePic14
                        CreatePic14.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar6.Value
                        CreatePic14.AxWindowsMediaPlayer1.URL = CreateListBox6.SelectedItem
                        Timer115.Start()
                        Timer123.Start()
                    Else
                        'CreatePic14
                        CreatePic14.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar6.Value
                        CreatePic14.AxWindowsMediaPlayer1.URL = CreateListBox6.SelectedItem
                        Timer115.Start()
                        Timer123.Start()
                    End If
                End If
                ' Slot 7 drives CreatePic15 with Timer116 and Timer124.
                If CreateListBox7.SelectedIndex >= 0 Then
                    MutePlayer7.CheckState = CheckState.Unchecked
                    If PlayInRndmMode.CheckState = CheckState.Checked Then
                        Dim indexlen As Integer
                        Dim rdm7 As New Random(Guid.NewGuid().GetHashCode())
                        indexlen = rdm7.Next(0, SelQty7.Text)
                        CreateListBox7.SelectedIndex = indexlen
                        CreatePic15.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar7.Value
                        CreatePic15.AxWindowsMediaPlayer1.URL = CreateListBox7.SelectedItem
                        Timer116.Start()
                        Timer124.Start()
                    Else
                        CreatePic15.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar7.Value
                        CreatePic15.AxWindowsMediaPlayer1.URL = CreateListBox7.SelectedItem
                        Timer116.Start()
                        Timer124.Start()
                    End If
                End If
                ' Slot 8 drives CreatePic16.cmplayer1 with Timer117 and Timer125.
                If CreateListBox8.SelectedIndex >= 0 Then
                    MutePlayer8.CheckState = CheckState.Unchecked
                    If PlayInRndmMode.CheckState = CheckState.Checked Then
                        Dim indexlen As Integer
                        Dim rdm8 As New Random(Guid.NewGuid().GetHashCode())
                        indexlen = rdm8.Next(0, SelQty8.Text)
                        CreateListBox8.SelectedIndex = indexlen
                        CreatePic16.cmplayer1.settings.volume = SoundMediaTrackBar8.Value
                        CreatePic16.cmplayer1.URL = CreateListBox8.SelectedItem
                        Timer117.Start()
                        Timer125.Start()
                    Else
                        CreatePic16.cmplayer1.settings.volume = SoundMediaTrackBar8.Value
                        CreatePic16.cmplayer1.URL = CreateListBox8.SelectedItem
                        Timer117.Start()
                        Timer125.Start()
                    End If
                End If

            Else
                ' Shown in English and Spanish when the Activate Play All box is unchecked;
                ' nothing is started.
                MsgBox("Please Check the Activate Play All" & vbCr & "Favor de Marcar el encasillado Activate Play All", _
            vbInformation, "Pelnelia")
                Exit Sub
            End If
        Catch ex As Exception
            ' Any exception from slots 2 to 8 ends the handler silently; slots already started
            ' keep playing.
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Stops all eight slots. Each slot has its own Try, so a failure on one player does not keep
    ''' the remaining slots from being stopped.
    ''' </summary>
    Sub StopAllCreatePlayers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StopAllCreatePlayers.Click
        Try

            Try
                ' The timers are stopped before the player is reset, so once this handler returns
                ' no tick can find the player stopped and load the next item.
                Timer110.Stop()
                Timer118.Stop()
                ' Slot 1's player is reset only under the pop-out option, the same condition under
                ' which Play All loads it; slot 1 has no progress bar to zero here.
                If PictureFrameSizer.PopOutVideoInt.CheckState = CheckState.Checked Then
                    CreatePic1.CoverPageMediaPlayer.URL = ""
                End If
            Catch

            End Try

            Try
                Timer111.Stop()

                Timer119.Stop()

                ' ProgressBar17 belongs to slot 2; slots 3 to 8 zero ProgressBar18 through
                ' ProgressBar23 in the same way.
                ProgressBar17.Value = 0


                PLAYLISTCOLOR.AxWindowsMediaPlayer1.URL = ""

            Catch

            End Try
            Try

                Timer112.Stop()

                Timer120.Stop()

                ProgressBar18.Value = 0
                CreatePic11.AxWindowsMediaPlayer1.URL = ""

            Catch

            End Try

            Try
                Timer113.Stop()
                Timer121.Stop()

                ProgressBar19.Value = 0

                CreatePic12.AxWindowsMediaPlayer1.URL = ""
            Catch

            End Try
            Try
                Timer114.Stop()
                Timer122.Stop()

                ProgressBar20.Value = 0

                CreatePic13.AxWindowsMediaPlayer1.URL = ""

            Catch
            End Try
            Try
                Timer115.Stop()
                Timer123.Stop()

                ProgressBar21.Value = 0

                CreatePic14.AxWindowsMediaPlayer1.URL = ""

            Catch

            End Try
            Try
                Timer116.Stop()
                Timer124.Stop()

                ProgressBar22.Value = 0

                CreatePic15.AxWindowsMediaPlayer1.URL = ""
            Catch

            End Try
            ' Slot 8 is stopped through CreatePic16.cmplayer1, as everywhere else for this slot.
            Try
                Timer117.Stop()
                Timer125.Stop()

                ProgressBar23.Value = 0

                CreatePic16.cmplayer1.URL = ""

            Catch
            End Try
        Catch ex As Exception
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Polls slot 2's player on each tick. When it finds the player stopped, it picks what plays
    ''' next: the same item when repeat is on, a random item in random mode, otherwise the following
    ''' item. Running past the end throws and is handled in the Catch.
    ''' </summary>
    Sub Timer111_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer111.Tick
        Try
            Dim sel2 As Integer
            ' The index is captured before anything changes so the sequential branch steps from
            ' the item that just played.
            sel2 = CreateListBox2.SelectedIndex
            ' Only wmppsStopped triggers a change; any other state, paused included, leaves this
            ' tick idle until the next one.
            If PLAYLISTCOLOR.AxWindowsMediaPlayer1.playState = WMPPlayState.wmppsStopped Then
                ' SelQty2 is refreshed with the current item count so the random range follows the
                ' list even if items changed since Play All.
                Dim listcount2 As Integer = CreateListBox2.Items.Count
                SelQty2.Text = listcount2
                MutePlayer2.CheckState = CheckState.Unchecked
                ' Repeat takes precedence over random mode and reloads the currently selected
                ' item.
                If RecSoundRepeat2.Checked = True Then
                    PLAYLISTCOLOR.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar2.Value

                    PLAYLISTCOLOR.AxWindowsMediaPlayer1.URL = CreateListBox2.SelectedItem
                    SelQty2.Text = CreateListBox2.Items.Count
                    Timer119.Start()
                ElseIf PlayInRndmMode.CheckState = CheckState.Checked Then
                    Dim indexlen As Integer
                    Dim rdm2 As New Random(Guid.NewGuid().GetHashCode())
                    ' For example 6 items gives an index from 0 to 5; the item that just ended may
                    ' be picked again.
                    indexlen = rdm2.Next(0, SelQty2.Text)
                    CreateListBox2.SelectedIndex = indexlen


                    PLAYLISTCOLOR.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar2.Value


                    PLAYLISTCOLOR.AxWindowsMediaPlayer1.URL = CreateListBox2.SelectedItem
                    Timer119.Start()
                Else

                    ' For example with 5 items and sel2 at 4, index 5 is out of range and the
                    ' setter throws into the Catch. With no selection, sel2 is -1 and playback
                    ' starts from the first item.
                    CreateListBox2.SelectedIndex = sel2 + 1

                    PLAYLISTCOLOR.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar2.Value

                    PLAYLISTCOLOR.AxWindowsMediaPlayer1.URL = CreateListBox2.SelectedItem
                    ' Timer119 is started again with each new item.
                    Timer119.Start()
                End If

            End If
        Catch
            ' Reached at the end of the list or on any other failure. Repeat still reloads the
            ' current selection.
            If RecSoundRepeat2.Checked = True Then
                PLAYLISTCOLOR.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar2.Value
                PLAYLISTCOLOR.AxWindowsMediaPlayer1.URL = CreateListBox2.SelectedItem
                SelQty2.Text = CreateListBox2.Items.Count
                Timer119.Start()
            ElseIf CreateAutoDJ.CheckState = CheckState.Checked Then
                Timer111.Stop()


                Timer119.Stop()

                ' With SelQty3 empty the handover is skipped and slot 2 simply stays stopped.
                If SelQty3.Text = "" Then
                    Exit Sub
                End If
                CreatePic11.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar3.Value
                CreatePic11.AxWindowsMediaPlayer1.URL = CreateListBox3.SelectedItem
                Timer112.Start()
                Timer120.Start()
            Else


                ' Without repeat or Auto DJ, slot 2 ends here; both timers stay off until Play All
                ' is pressed again.
                Timer111.Stop()

                Timer119.Stop()
            End If
        End Try

    End Sub

End Class
