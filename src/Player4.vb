' A secondary window that remote-controls player 4 on the CPlayer form: its buttons and volume bar
' write straight to CPlayer's controls, timers and the WMPLib player cmplayer4, so CPlayer holds
' the real state and this form keeps only button visibility and its own bar. On load it fades in,
' then copies CPlayer's play, pause, unpause and repeat visibility and TrackBar4's value, so
' CPlayer's controls must already exist. Volume reaches the player by scrolling or by one-step
' presses, and each path updates cmplayer4, TrackBar4 and the percent label together. Most
' handlers swallow any exception, leaving partial updates in place.
Imports System.Drawing
Imports System.Drawing.Image
Imports System.Drawing.Bitmap
Imports System.Drawing.Graphics
Imports WMPLib
Public Class Player4
    ''' <summary>
    ''' Grab point for dragging the window, shared by the form's and StopCollagebtn's MouseMove
    ''' handlers; it is in the coordinates of whichever control raised the last move.
    ''' </summary>
    Private mPrevPos As New Point

    Private Sub RaiseVolume_Click(sender As Object, e As EventArgs) Handles RaiseVolume.Click
        Try
            ' The search group swaps only when playergrpcontrls4 is not exactly 38 high; the
            ' GroupUp4/Groupdown4 swap below runs either way.
            If CPlayer.playergrpcontrls4.Height <> 38 Then
                CPlayer.songsearcherup4.Visible = False
                CPlayer.Timer92.Enabled = True
                CPlayer.songsearch4.Visible = True
            End If
            CPlayer.GroupUp4.Visible = False
            CPlayer.Timer57.Enabled = True
            CPlayer.Groupdown4.Visible = True
        Catch
        End Try
    End Sub

    Private Sub RaiseVolume_MouseDown(sender As Object, e As MouseEventArgs) Handles RaiseVolume.MouseDown
        Try
            ' With the bar at 50, the player, this bar, TrackBar4 and the label all get 51. At 100
            ' the assignment throws past Maximum and the empty Catch skips the rest.
            MainTrackBar.Value = MainTrackBar.Value + 1
            CPlayer.cmplayer4.settings.volume = MainTrackBar.Value
            CPlayer.TrackBar4.Value = MainTrackBar.Value
            LabelOpacity.Text() = MainTrackBar.Value & "%"
        Catch
        End Try
    End Sub

    Private Sub RaiseVolume_MouseHover(sender As Object, e As System.EventArgs) Handles RaiseVolume.MouseHover
        Try
            ' Each RaiseVolume, LowerVolume and volume-timer button shows the percent label on
            ' hover and hides it on leave.
            LabelOpacity.Visible = True
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RaiseVolume_MouseLeave(sender As Object, e As System.EventArgs) Handles RaiseVolume.MouseLeave
        Try
            LabelOpacity.Visible = False
        Catch ex As Exception
        End Try
    End Sub

    Private Sub MainTrackBar_Scroll(sender As System.Object, e As System.EventArgs) Handles MainTrackBar.Scroll
        Try
            ' Scroll adds no step of its own: the bar's value, already kept in range by the
            ' control, goes to the player, CPlayer's TrackBar4 and the label. If TrackBar4 has a
            ' narrower range, that assignment throws and the label is not updated.
            CPlayer.cmplayer4.settings.volume = MainTrackBar.Value
            CPlayer.TrackBar4.Value = MainTrackBar.Value
            LabelOpacity.Text() = MainTrackBar.Value & "%"
        Catch
        End Try
    End Sub

    Private Sub LowerVolume_Click(sender As Object, e As EventArgs) Handles LowerVolume.Click
        Try
            ' These visibility changes undo those made by RaiseVolume_Click, but here the search
            ' group swaps with no height check, and the timers enabled are Timer56 and Timer84.
            CPlayer.Groupdown4.Visible = False
            CPlayer.Timer56.Enabled = True
            CPlayer.GroupUp4.Visible = True
            CPlayer.songsearch4.Visible = False
            CPlayer.Timer84.Enabled = True
            CPlayer.songsearcherup4.Visible = True
        Catch
        End Try
    End Sub

    Private Sub MesgFont_Click(sender As Object, e As EventArgs) Handles MesgFont.Click
        Try
            Me.WindowState = FormWindowState.Minimized
        Catch
        End Try
    End Sub

    Private Sub MainPlay_Click(sender As Object, e As EventArgs) Handles MainPlay.Click
        Try
            ' The buttons swap before CPlayer.player4 runs, so if that call throws, Pause stays
            ' showing here anyway.
            MainPause.Visible = True
            MainPlay.Visible = False
            CPlayer.player4()
            CPlayer.cmplayer4.Visible = True
        Catch
        End Try
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles MainStop.Click
        ' These three lines sit outside the Try, so this form returns to its stopped look even
        ' when resetting CPlayer's controls fails partway.
        MainPause.Visible = False
        MainUnpause.Visible = False
        MainPlay.Visible = True
        Try
            CPlayer.playselec4.Visible = True
            CPlayer.Pause4.Visible = False
            CPlayer.Unpause4.Visible = False
            CPlayer.Timer4.Stop()
            CPlayer.Timer10.Stop()
            CPlayer.PicQuick4.BackgroundImage = My.Resources.photo
            CPlayer.ProgressBar4.Value = 0
            CPlayer.cmplayer4.URL = ""
        Catch
        End Try
    End Sub

    Private Sub ProgressBar1_Click(sender As Object, e As EventArgs) Handles ProgressBar1.Click
        Try
            ' This bar takes ProgressBar4's value only when clicked or focused; no other handler
            ' here refreshes it.
            ProgressBar1.Value = CPlayer.ProgressBar4.Value
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Player1_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Steps opacity from 0.9 down to 0.1 in nine 50 ms pauses, about 450 ms on the UI
            ' thread; Refresh makes each level paint before the sleep, and the close continues
            ' afterward.
            For x As Integer = 90 To 10 Step -10
                Me.Opacity = x / 100
                Refresh()
                System.Threading.Thread.Sleep(50)
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Player1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' Double stepping accumulates rounding, so the last value lands just under 1.1;
            ' Form.Opacity clamps anything over 1.0, giving about a dozen 25 ms steps before the
            ' sync below.
            For x As Double = 0 To 1.1 Step 0.1
                Me.Opacity = x
                Me.Refresh()
                System.Threading.Thread.Sleep(25)
            Next
            ' Each of CPlayer's three transport buttons decides whether its counterpart here
            ' shows, so both windows start in the same playback state.
            If CPlayer.playselec4.Visible = True Then
                MainPlay.Visible = True
            Else
                MainPlay.Visible = False
            End If
            If CPlayer.Pause4.Visible = True Then
                MainPause.Visible = True
            Else
                MainPause.Visible = False
            End If
            If CPlayer.Unpause4.Visible = True Then
                MainUnpause.Visible = True
            Else
                MainUnpause.Visible = False
            End If
            ' Repeat is read from RepeatCB4's check state, the same flag the repeat buttons below
            ' set.
            If CPlayer.RepeatCB4.CheckState = Windows.Forms.CheckState.Checked Then
                MainRepeat.Visible = False
                MainUnRepeater.Visible = True
            Else
                MainRepeat.Visible = True
                MainUnRepeater.Visible = False
            End If
            ' If TrackBar4's value lies outside MainTrackBar's range this throws and the label
            ' keeps its previous text.
            MainTrackBar.Value = CPlayer.TrackBar4.Value
            LabelOpacity.Text() = MainTrackBar.Value & "%"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ProgressBar1_GotFocus(sender As Object, e As EventArgs) Handles ProgressBar1.GotFocus
        Try
            ProgressBar1.Value = CPlayer.ProgressBar4.Value
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        Try
            ' Steps back one item but stays on item 0 at the top, so the first song reloads.
            ' Example: index 3 becomes 2, and indexingNum1 shows 3 because it is 1-based.
            If CPlayer.ChordsDJList4.SelectedIndex > 0 Then CPlayer.ChordsDJList4.SelectedIndex = CPlayer.ChordsDJList4.SelectedIndex - 1
            CPlayer.cmplayer4.settings.volume = CPlayer.TrackBar4.Value
            CPlayer.cmplayer4.URL = CPlayer.ChordsDJList4.SelectedItem
            CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList4.SelectedItem
            CPlayer.indexingNum1.Text = CPlayer.ChordsDJList4.SelectedIndex + 1
        Catch
        End Try
    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        Try
            ' Needs at least two items. On the last item the new index equals Count and is out of
            ' range, so the inner Catch skips everything and nothing changes: with 5 items, index
            ' 4 going to 5 throws. With nothing selected, -1 goes to 0 and the first song loads.
            If CPlayer.ChordsDJList4.Items.Count > 1 Then
                Try
                    CPlayer.ChordsDJList4.SelectedIndex = CPlayer.ChordsDJList4.SelectedIndex + 1
                    CPlayer.cmplayer4.settings.volume = CPlayer.TrackBar4.Value
                    CPlayer.cmplayer4.URL = CPlayer.ChordsDJList4.SelectedItem
                    CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList4.SelectedItem
                    CPlayer.indexingNum1.Text = CPlayer.ChordsDJList4.SelectedIndex + 1
                Catch
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub MainPause_Click(sender As Object, e As EventArgs) Handles MainPause.Click
        Try
            MainUnpause.Visible = True
            MainPause.Visible = False
            ' The buttons have already swapped, so on a stopped player this form shows Unpause
            ' while CPlayer is left untouched.
            If CPlayer.cmplayer4.playState = WMPPlayState.wmppsStopped Then Exit Sub

            CPlayer.Unpause4.Visible = True
            CPlayer.cmplayer4.Ctlcontrols.pause()
        Catch
        End Try
    End Sub

    Private Sub MainUnpause_Click(sender As Object, e As EventArgs) Handles MainUnpause.Click
        Try
            MainPause.Visible = True
            MainUnpause.Visible = False
            CPlayer.cmplayer4.Ctlcontrols.play()
            CPlayer.Unpause4.Visible = False
            CPlayer.Pause4.Visible = True
        Catch
        End Try
    End Sub

    Private Sub MainRepeat_Click(sender As Object, e As EventArgs) Handles MainRepeat.Click
        Try
            MainRepeat.Visible = False
            MainUnRepeater.Visible = True
            ' The form shows whichever button would flip RepeatCB4 next; Load rebuilds that
            ' pairing from the checkbox.
            CPlayer.RepeatCB4.CheckState = Windows.Forms.CheckState.Checked
        Catch ex As Exception
        End Try
    End Sub

    Private Sub MainUnRepeater_Click(sender As Object, e As EventArgs) Handles MainUnRepeater.Click
        Try
            MainRepeat.Visible = True
            MainUnRepeater.Visible = False
            CPlayer.RepeatCB4.CheckState = Windows.Forms.CheckState.Unchecked
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Player1_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Try
            ' s is the cursor's move since mPrevPos. Moving the window by s shifts the cursor back
            ' by s in client coordinates, so e.Location - s equals the old mPrevPos and the grab
            ' point stays fixed: prev (10,10) and cursor (15,12) give s (5,2), the form moves 5
            ' right and 2 down, and mPrevPos stays (10,10).
            Dim s As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += s
                mPrevPos = CType(e.Location - s, Point)
            Else
                ' Without the left button the grab point follows the cursor, so a drag starts from
                ' where the button was pressed.
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    Private Sub LowerVolume_MouseDown(sender As Object, e As MouseEventArgs) Handles LowerVolume.MouseDown
        Try
            ' With the bar at 50, the player, this bar, TrackBar4 and the label all get 49. At 0
            ' the assignment throws and the rest is skipped.
            MainTrackBar.Value = MainTrackBar.Value - 1
            CPlayer.cmplayer4.settings.volume = MainTrackBar.Value
            CPlayer.TrackBar4.Value = MainTrackBar.Value
            LabelOpacity.Text() = MainTrackBar.Value & "%"
        Catch
        End Try
    End Sub

    Private Sub MesgColor_Click(sender As Object, e As EventArgs) Handles MesgColor.Click
        Try
            ' Close raises FormClosing, so the fade-out runs before the window goes.
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LowerVolume_MouseHover(sender As System.Object, e As System.EventArgs) Handles LowerVolume.MouseHover
        Try
            LabelOpacity.Visible = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LowerVolume_MouseLeave(sender As System.Object, e As System.EventArgs) Handles LowerVolume.MouseLeave
        Try
            LabelOpacity.Visible = False
        Catch ex As Exception

        End Try
    End Sub

    Private Sub MainAddSel_Click(sender As Object, e As EventArgs) Handles MainAddSel.Click
        Try
            ' TransitionList is cleared first, even if the dialog is then cancelled, and refilled
            ' only in the non-empty branch, so it holds just the latest batch.
            CPlayer.TransitionList.Items.Clear()
            If CPlayer.ChordsDJList4.Items.Count = 0 Then
                Try
                    Dim x As String
                    ' Reset on cancel clears Multiselect along with the dialog's other settings,
                    ' which is why it is set again before every ShowDialog.
                    OpenFileDialog1.Multiselect = True
                    If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                        Exit Sub
                    End If
                    For Each x In OpenFileDialog1.FileNames
                        CPlayer.ChordsDJList4.Items.Add(x)
                    Next
                    ' A fresh playlist starts its counters over: total and not-played equal the
                    ' file count, while played and fades are zero.
                    CPlayer.trackPlayer4Notplay.Text() = CPlayer.ChordsDJList4.Items.Count
                    CPlayer.trackPlayer4.Text() = CPlayer.ChordsDJList4.Items.Count
                    CPlayer.trackPlayer4Played.Text() = 0
                    CPlayer.FadesInTime4.Text() = 0   'Cantidad de Fades
                    CPlayer.TCount4.Text = CPlayer.ChordsDJList4.Items.Count
                    ' SelectedIndex is compared and set with strings that convert implicitly to
                    ' integers; with nothing selected, the first file becomes the selection.
                    If CPlayer.ChordsDJList4.SelectedIndex = "-1" Then
                        CPlayer.ChordsDJList4.SelectedIndex = "0"
                    End If
                Catch ex As Exception

                End Try
            Else
                CPlayer.TransitionList.Items.Clear()
                Try
                    Dim x As String
                    OpenFileDialog1.Multiselect = True
                    If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                        Exit Sub
                    End If
                    For Each x In OpenFileDialog1.FileNames
                        ' Each file goes to the playlist and to TransitionList, so
                        ' TransitionList's count is this batch's size.
                        CPlayer.ChordsDJList4.Items.Add(x)
                        CPlayer.TransitionList.Items.Add(x)
                    Next
                    CPlayer.TCount4.Text = CPlayer.ChordsDJList4.Items.Count
                    If CPlayer.ChordsDJList4.SelectedIndex = "-1" Then
                        CPlayer.ChordsDJList4.SelectedIndex = "0"
                    End If
                    ' Text is a String and the count an Integer, so + adds numerically: not-played
                    ' "5" plus a batch of 3 becomes "8". Non-numeric text throws, and the Catch
                    ' leaves both totals unchanged.
                    CPlayer.trackPlayer4Notplay.Text() += CPlayer.TransitionList.Items.Count
                    CPlayer.trackPlayer4.Text() += CPlayer.TransitionList.Items.Count
                Catch ex As Exception
                End Try
            End If
        Catch
        End Try
    End Sub

    Private Sub LowerVolumeTimer_Click(sender As Object, e As EventArgs) Handles LowerVolumeTimer.Click
        Try
            CPlayer.Timer28.Start()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RaiseVolumeTimer_Click(sender As Object, e As EventArgs) Handles RaiseVolumeTimer.Click
        Try
            CPlayer.Timer36.Start()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LowerVolumeTimer_MouseHover(sender As System.Object, e As System.EventArgs) Handles LowerVolumeTimer.MouseHover
        Try
            LabelOpacity.Visible = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub RaiseVolumeTimer_MouseHover(sender As System.Object, e As System.EventArgs) Handles RaiseVolumeTimer.MouseHover
        Try
            LabelOpacity.Visible = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub RaiseVolumeTimer_MouseLeave(sender As System.Object, e As System.EventArgs) Handles RaiseVolumeTimer.MouseLeave
        Try
            LabelOpacity.Visible = False
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LowerVolumeTimer_MouseLeave(sender As System.Object, e As System.EventArgs) Handles LowerVolumeTimer.MouseLeave
        Try
            LabelOpacity.Visible = False
        Catch ex As Exception

        End Try
    End Sub

    Private Sub StopCollagebtn_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles StopCollagebtn.MouseMove
        Try
            ' Same drag as the form's MouseMove, but e is relative to StopCollagebtn; because
            ' mPrevPos is shared, any move without the left button resets it in this control's
            ' coordinates.
            Dim s As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += s
                mPrevPos = CType(e.Location - s, Point)
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
End Class
