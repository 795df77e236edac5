''' <summary>
''' Works as a small remote window for the fifth player on the CPlayer form, and keeps no playback
''' state of its own: every handler reads or writes CPlayer's controls and its cmplayer5 player.
''' Load fades the window in and copies CPlayer's play, pause, repeat and volume state onto the
''' local buttons and slider. After that, each click pushes its change back, so the two forms stay
''' in step only through these handlers. A volume change goes to MainTrackBar first, then to the
''' player, TrackBar5 and the label. Each handler swallows exceptions, so an out-of-range value ends
''' it partway.
''' </summary>
Public Class Player5
    Inherits System.Windows.Forms.Form

    Private Sub RaiseVolume_Click(sender As Object, e As EventArgs) Handles RaiseVolume.Click
        Try
            ' The search panels are swapped only when playergrpcontrls5 is not 38 pixels high. The
            ' GroupUp5/Groupdown5 swap below runs in every case, and each swap starts its own
            ' CPlayer timer.
            If CPlayer.playergrpcontrls5.Height <> 38 Then
                CPlayer.songsearcherup5.Visible = False
                CPlayer.Timer93.Enabled = True
                CPlayer.songsearch5.Visible = True
            End If
            CPlayer.GroupUp5.Visible = False
            CPlayer.Timer59.Enabled = True
            CPlayer.Groupdown5.Visible = True

        Catch
        End Try

    End Sub

    Private Sub RaiseVolume_MouseDown(sender As Object, e As MouseEventArgs) Handles RaiseVolume.MouseDown
        Try
            ' The slider steps first and the player, TrackBar5 and the label take its new value.
            ' From 40 all of them get 41 and the label "41%". At 100 the increment throws, so
            ' nothing changes.
            MainTrackBar.Value = MainTrackBar.Value + 1
            ' Going through MainTrackBar first means its Minimum and Maximum decide the range. The
            ' player's volume is only written after the slider has accepted the value.
            CPlayer.cmplayer5.settings.volume = MainTrackBar.Value
            CPlayer.TrackBar5.Value = MainTrackBar.Value
            LabelOpacity.Text = (MainTrackBar.Value & "%")
        Catch
        End Try
    End Sub

    Private Sub RaiseVolume_MouseHover(sender As Object, e As EventArgs) Handles RaiseVolume.MouseHover
        Try
            ' LabelOpacity is visible only while the pointer is over a volume button. Each
            ' MouseHover has a MouseLeave partner that hides it again.
            LabelOpacity.Visible = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub RaiseVolume_MouseLeave(sender As Object, e As EventArgs) Handles RaiseVolume.MouseLeave
        Try
            LabelOpacity.Visible = False
        Catch ex As Exception

        End Try
    End Sub

    Private Sub MainTrackBar_Scroll(sender As Object, e As EventArgs) Handles MainTrackBar.Scroll
        Try
            ' Dragging the slider applies the value as-is. Unlike the buttons, it cannot leave the
            ' slider's range.
            CPlayer.cmplayer5.settings.volume = MainTrackBar.Value
            CPlayer.TrackBar5.Value = MainTrackBar.Value
            LabelOpacity.Text = MainTrackBar.Value & "%"
        Catch
        End Try

    End Sub

    Private Sub LowerVolume_Click(sender As Object, e As EventArgs) Handles LowerVolume.Click
        Try
            ' Reverses RaiseVolume_Click's swaps with Timer58 and Timer85. Unlike that handler, it
            ' does not check playergrpcontrls5's height, so the search panels always swap here.
            CPlayer.Groupdown5.Visible = False
            CPlayer.Timer58.Enabled = True
            CPlayer.GroupUp5.Visible = True
            CPlayer.songsearch5.Visible = False
            CPlayer.Timer85.Enabled = True
            CPlayer.songsearcherup5.Visible = True
        Catch
        End Try
    End Sub

    Private Sub MesgFont_Click(sender As Object, e As EventArgs) Handles MesgFont.Click
        Try
            ' Only minimizes this window. Playback on CPlayer is untouched.
            WindowState = FormWindowState.Minimized
        Catch ex As Exception

        End Try
    End Sub
    Private Sub MainPlay_Click(sender As Object, e As EventArgs) Handles MainPlay.Click
        Try
            MainPause.Visible = True
            MainPlay.Visible = False
            ' CPlayer.player5 does the actual starting. This handler only switches the local Play
            ' button to Pause and then shows the player control.
            CPlayer.player5()
            CPlayer.cmplayer5.Visible = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles MainStop.Click
        ' The local buttons reset before the Try, so they return to the stopped look even if a
        ' CPlayer step below throws.
        MainPause.Visible = False
        MainUnpause.Visible = False
        MainPlay.Visible = True
        Try
            CPlayer.playselec5.Visible = True
            CPlayer.Pause5.Visible = False
            CPlayer.Unpause5.Visible = False
            CPlayer.Timer5.Stop()
            CPlayer.Timer11.Stop()
            ' Resets CPlayer's artwork, timers and progress, then empties the player URL so no
            ' media stays loaded.
            CPlayer.PicQuick5.BackgroundImage = My.Resources.photo
            CPlayer.ProgressBar5.Value = 0
            CPlayer.cmplayer5.URL = ""
        Catch
        End Try


    End Sub
    Private Sub ProgressBar5_Click(sender As Object, e As EventArgs) Handles ProgressBar1.Click
        Try
            ' The local bar is a copy and is refreshed only on a click or on focus. It does not
            ' follow playback by itself.
            Me.ProgressBar1.Value = CPlayer.ProgressBar5.Value
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Player1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            Dim Opacidad As Integer = 90
            ' Steps opacity down from 0.9 to 0.1 in 0.1 steps, 9 frames 50 ms apart. That blocks
            ' the UI thread for about 450 ms before the form closes.
            While Opacidad >= 10
                Me.Opacity = Opacidad / 100.0
                Refresh()
                System.Threading.Thread.Sleep(50)
                Opacidad = Opacidad - 10
            End While
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Player1_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            Dim i As Double = 0
            ' Raises opacity from 0 in 0.1 steps, 25 ms apart, blocking the UI thread while it
            ' runs. The bound is 1.1, not 1.0, so floating-point drift cannot stop the last full
            ' step short.
            While i <= 1.1
                Me.Opacity = i
                Refresh()
                System.Threading.Thread.Sleep(25)
                i = i + 0.1
            End While

            ' Each local button copies the visibility of its CPlayer counterpart. The window
            ' therefore opens showing whatever state the main form is in.
            If (CPlayer.playselec5.Visible) Then
                MainPlay.Visible = True
            Else
                MainPlay.Visible = False
            End If

            If (CPlayer.Pause5.Visible) Then
                MainPause.Visible = True
            Else
                MainPause.Visible = False
            End If
            If (CPlayer.Unpause5.Visible) Then
                MainUnpause.Visible = True
            Else
                MainUnpause.Visible = False
            End If


            If CPlayer.RepeatCB5.CheckState = CheckState.Checked Then
                MainRepeat.Visible = False
                MainUnRepeater.Visible = True
            Else
                MainRepeat.Visible = True
            End If

            ' The slider and label take CPlayer's volume, so the later +1/−1 steps start from the
            ' main form's value.
            MainTrackBar.Value = CPlayer.TrackBar5.Value
            LabelOpacity.Text = MainTrackBar.Value & "%"


        Catch ex As Exception

        End Try
    End Sub

    Private Sub ProgressBar5_GotFocus(sender As Object, e As EventArgs) Handles ProgressBar1.GotFocus
        Try
            ProgressBar1.Value = CPlayer.ProgressBar5.Value
        Catch ex As Exception

        End Try

    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        Try
            ' At the first item the index stays, and that item plays again.
            If CPlayer.ChordsDJList5.SelectedIndex > 0 Then CPlayer.ChordsDJList5.SelectedIndex = CPlayer.ChordsDJList5.SelectedIndex - 1
            ' The volume is reapplied from TrackBar5 before the URL changes, so the new track
            ' starts at the current level.
            CPlayer.cmplayer5.settings.volume = CPlayer.TrackBar5.Value
            CPlayer.cmplayer5.URL = CPlayer.ChordsDJList5.SelectedItem

            CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList5.SelectedItem
            ' The label shows a 1-based position. If index 1 becomes 0, the label reads "1".
            CPlayer.indexingNum1.Text = CPlayer.ChordsDJList5.SelectedIndex + 1
        Catch
        End Try
    End Sub
    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        ''siguiente
        Try
            ' With a single item there is nothing to advance to. On the last item, index + 1
            ' equals Count and the assignment throws, so the current track keeps playing. For
            ' example, with 3 items and index 2, setting 3 fails.
            If CPlayer.ChordsDJList5.Items.Count > 1 Then
                Try
                    CPlayer.ChordsDJList5.SelectedIndex = CPlayer.ChordsDJList5.SelectedIndex + 1
                    CPlayer.cmplayer5.settings.volume = CPlayer.TrackBar5.Value
                    CPlayer.cmplayer5.URL = CPlayer.ChordsDJList5.SelectedItem
                    CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList5.SelectedItem
                    CPlayer.indexingNum1.Text = CPlayer.ChordsDJList5.SelectedIndex + 1
                Catch ex As Exception

                End Try

            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub MainPause_Click(sender As Object, e As EventArgs) Handles MainPause.Click
        Try
            MainUnpause.Visible = True
            MainPause.Visible = False

            ' The local buttons switch before the check. A stopped player leaves them showing
            ' Unpause, while CPlayer's buttons and the player stay as they were.
            If (CPlayer.cmplayer5.playState = WMPLib.WMPPlayState.wmppsStopped) Then
                Exit Sub
            Else
                CPlayer.Unpause5.Visible = True
                CPlayer.cmplayer5.Ctlcontrols.pause()
            End If


        Catch ex As Exception

        End Try
    End Sub

    Private Sub MainUnpause_Click(sender As Object, e As EventArgs) Handles MainUnpause.Click

        Try
            MainPause.Visible = True
            MainUnpause.Visible = False

            ' Resumes playback and sets CPlayer's Pause/Unpause buttons to match the local swap
            ' above it.
            CPlayer.cmplayer5.Ctlcontrols.play()

            CPlayer.Unpause5.Visible = False
            CPlayer.Pause5.Visible = True


        Catch ex As Exception

        End Try
    End Sub

    Private Sub MainRepeat_Click(sender As Object, e As EventArgs) Handles MainRepeat.Click
        Try
            MainRepeat.Visible = False
            MainUnRepeater.Visible = True
            ' RepeatCB5 on CPlayer holds the repeat setting. These buttons only mirror it, and
            ' Load reads it back when the window opens.
            CPlayer.RepeatCB5.CheckState = CheckState.Checked
        Catch ex As Exception

        End Try
    End Sub

    Private Sub MainUnRepeater_Click(sender As Object, e As EventArgs) Handles MainUnRepeater.Click
        Try
            MainRepeat.Visible = True
            MainUnRepeater.Visible = False
            ' Clears the repeat setting on CPlayer. The local pair flips back to show MainRepeat.
            CPlayer.RepeatCB5.CheckState = CheckState.Unchecked
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Grab point for dragging the borderless window, in client coordinates. The form and
    ''' StopCollagebtn both use it.
    ''' </summary>
    Private mPrevPos As Point

    Private Sub Player1_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove
        Try
            ' Moving the form by delta shifts the client coordinates by the same amount. Storing
            ' e.Location − delta keeps the grab point fixed. Grabbed at (10,10) and moved to
            ' (15,12): delta is (5,2), the form moves 5 right and 2 down, and mPrevPos stays
            ' (10,10).
            Dim delta As Size = e.Location - mPrevPos
            If e.Button = MouseButtons.Left Then
                Me.Location += delta
                mPrevPos = e.Location - delta
            Else
                ' With no button held, the point just tracks the cursor, so a drag starts from
                ' where the press happened.
                mPrevPos = e.Location
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LowerVolume_MouseDown(sender As Object, e As MouseEventArgs) Handles LowerVolume.MouseDown
        Try
            ' At 0 the decrement falls below the minimum and throws. From 40 the player, the
            ' slider and TrackBar5 get 39 and the label "39%".
            MainTrackBar.Value = MainTrackBar.Value - 1
            CPlayer.cmplayer5.settings.volume = MainTrackBar.Value
            CPlayer.TrackBar5.Value = MainTrackBar.Value
            LabelOpacity.Text = (MainTrackBar.Value & "%")
        Catch
        End Try
    End Sub

    Private Sub MesgColor_Click(sender As Object, e As EventArgs) Handles MesgColor.Click
        Try
            ' Close raises FormClosing, which runs the fade-out before the window goes away.
            Close()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub LowerVolume_MouseHover(sender As Object, e As EventArgs) Handles LowerVolume.MouseHover
        Try
            LabelOpacity.Visible = True

        Catch ex As Exception

        End Try
    End Sub

    Private Sub LowerVolume_MouseLeave(sender As Object, e As EventArgs) Handles LowerVolume.MouseLeave
        Try
            LabelOpacity.Visible = False

        Catch ex As Exception

        End Try
    End Sub

    Private Sub MainAddSel_Click(sender As Object, e As EventArgs) Handles MainAddSel.Click
        Try
            ' TransitionList is cleared on every call, even when the dialog is cancelled.
            ' Afterwards it holds only the files from this batch.
            CPlayer.TransitionList.Items.Clear()
            If CPlayer.ChordsDJList5.Items.Count = 0 Then
                Try
                    ' Multiselect is set before each dialog because Reset, called on cancel, puts
                    ' the dialog back to its defaults.
                    OpenFileDialog1.Multiselect = True

                    If OpenFileDialog1.ShowDialog = DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                        Exit Sub
                    End If
                    For Each FileName1 As String In OpenFileDialog1.FileNames
                        CPlayer.ChordsDJList5.Items.Add(FileName1)
                    Next
                    ''cargando arch
                    CPlayer.trackPlayer5Notplay.Text = CPlayer.ChordsDJList5.Items.Count
                    CPlayer.trackPlayer5.Text = CPlayer.ChordsDJList5.Items.Count
                    CPlayer.trackPlayer5Played.Text = 0
                    CPlayer.FadesInTime5.Text = 0
                    CPlayer.TCount5.Text = CPlayer.ChordsDJList5.Items.Count

                    ' The string "-1" is converted to a number for the comparison. With nothing
                    ' selected, the first item gets selected.
                    If CPlayer.ChordsDJList5.SelectedIndex = "-1" Then
                        CPlayer.ChordsDJList5.SelectedIndex = "0"
                    End If

                Catch
                End Try
            Else

                CPlayer.TransitionList.Items.Clear()

                Try
                    OpenFileDialog1.Multiselect = True

                    If OpenFileDialog1.ShowDialog = DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                        Exit Sub
                    End If
                    For Each FileName2 As String In OpenFileDialog1.FileNames
                        CPlayer.ChordsDJList5.Items.Add(FileName2)
                        CPlayer.TransitionList.Items.Add(FileName2)  ''indispensable para fade in
                    Next
                    CPlayer.TCount5.Text = CPlayer.ChordsDJList5.Items.Count

                    If CPlayer.ChordsDJList5.SelectedIndex = "-1" Then
                        CPlayer.ChordsDJList5.SelectedIndex = "0"
                    End If
                    ' In Visual Basic, String + Integer adds the text's numeric value to the
                    ' number. A not-played count of "5" plus 3 new files becomes "8". Text that
                    ' isn't numeric throws, and the following line does not run.
                    CPlayer.trackPlayer5Notplay.Text = CPlayer.trackPlayer5Notplay.Text + CPlayer.TransitionList.Items.Count
                    CPlayer.trackPlayer5.Text = CPlayer.trackPlayer5.Text + CPlayer.TransitionList.Items.Count

                Catch
                End Try
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub LowerVolumeTimer_Click(sender As Object, e As EventArgs) Handles LowerVolumeTimer.Click
        Try

            ' Only starts Timer29 on CPlayer. This window changes no volume directly here.
            CPlayer.Timer29.Start()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub RaiseVolumeTimer_Click(sender As Object, e As EventArgs) Handles RaiseVolumeTimer.Click
        Try

            ' Only starts Timer37 on CPlayer, in the same way LowerVolumeTimer starts Timer29.
            CPlayer.Timer37.Start()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub LowerVolumeTimer_MouseHover(sender As Object, e As EventArgs) Handles LowerVolumeTimer.MouseHover
        Try
            LabelOpacity.Visible = True

        Catch ex As Exception

        End Try
    End Sub

    Private Sub RaiseVolumeTimer_MouseHover(sender As Object, e As EventArgs) Handles RaiseVolumeTimer.MouseHover
        Try
            LabelOpacity.Visible = True

        Catch ex As Exception

        End Try
    End Sub

    Private Sub RaiseVolumeTimer_MouseLeave(sender As Object, e As EventArgs) Handles RaiseVolumeTimer.MouseLeave
        Try
            LabelOpacity.Visible = False

        Catch ex As Exception

        End Try
    End Sub

  
    Private Sub LowerVolumeTimer_MouseLeave(sender As Object, e As EventArgs) Handles LowerVolumeTimer.MouseLeave
        Try
            LabelOpacity.Visible = False

        Catch ex As Exception

        End Try
    End Sub

    Private Sub StopCollagebtn_MouseMove(sender As Object, e As MouseEventArgs) Handles StopCollagebtn.MouseMove
        Try
            ' Uses the same drag logic as the form's MouseMove, with e.Location relative to
            ' StopCollagebtn. Because both share mPrevPos, the grab point comes from whichever
            ' surface the cursor last moved over.
            Dim delta As Size = e.Location - mPrevPos
            If e.Button = MouseButtons.Left Then
                Me.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception

        End Try


    End Sub

   
End Class
