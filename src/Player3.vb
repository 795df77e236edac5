''' <summary>
''' Small companion window that drives the third player hosted on the CPlayer form. It handles
''' volume, play, pause and stop, previous and next track, repeat, and adding files, and it reads
''' and writes CPlayer's controls directly. Handlers put their work in Try blocks with empty Catch
''' blocks, so when a step throws, the assignments made before it stay in place and nothing is
''' reported.
''' </summary>
Public Class Player3
    Private Sub RaiseVolume_Click(sender As System.Object, e As System.EventArgs) Handles RaiseVolume.Click
        Try
            ' The search and group panels on CPlayer are only swapped when the controls panel is
            ' not exactly 38 high; the Groupdown3/GroupUp3 swap below runs in every case.
            If CPlayer.playergrpcontrls3.Height <> 38 Then
                CPlayer.songsearcherup3.Visible = False
                CPlayer.Timer91.Enabled = True
                CPlayer.songsearch3.Visible = True
            End If
            CPlayer.GroupUp3.Visible = False
            CPlayer.Timer55.Enabled = True
            CPlayer.Groupdown3.Visible = True
        Catch

        End Try
    End Sub


    ''' <summary>
    ''' MainTrackBar runs 0 to 100. At 100 the step to 101 throws, the Catch swallows it, and the
    ''' volume, the main window's slider and the label are not updated.
    ''' </summary>
    Private Sub RaiseVolume_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles RaiseVolume.MouseDown
        Try
            ' The new value is written to this trackbar first, so the player volume,
            ' CPlayer.TrackBar3 and the label all take it from here and stay equal.
            MainTrackBar.Value = MainTrackBar.Value + 1
            CPlayer.cmplayer3.settings.volume = (MainTrackBar.Value)
            CPlayer.TrackBar3.Value = MainTrackBar.Value
            LabelOpacity.Text = MainTrackBar.Value & "%"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' All four volume buttons share LabelOpacity: hovering over any of them shows the percentage
    ''' and leaving hides it.
    ''' </summary>
    Private Sub RaiseVolume_MouseHover(sender As System.Object, e As System.EventArgs) Handles RaiseVolume.MouseHover
        Try
            LabelOpacity.Visible = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub RaiseVolume_MouseLeave(sender As System.Object, e As System.EventArgs) Handles RaiseVolume.MouseLeave
        Try
            LabelOpacity.Visible = False
        Catch ex As Exception

        End Try
    End Sub

    Private Sub MainTrackBar_Scroll(sender As System.Object, e As System.EventArgs) Handles MainTrackBar.Scroll
        Try
            ' The trackbar value is passed straight through as the player volume, so 0 to 100 here
            ' maps to the same number on the player. It is also mirrored into CPlayer's own
            ' slider.
            CPlayer.cmplayer3.settings.volume = (MainTrackBar.Value)
            CPlayer.TrackBar3.Value = MainTrackBar.Value
            LabelOpacity.Text = MainTrackBar.Value & "%"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Reverses the panel swap that RaiseVolume_Click does, this time without any height condition,
    ''' and starts two other CPlayer timers.
    ''' </summary>
    Private Sub LowerVolume_Click(sender As System.Object, e As System.EventArgs) Handles LowerVolume.Click
        Try
            CPlayer.Groupdown3.Visible = False
            CPlayer.Timer54.Enabled = True
            CPlayer.GroupUp3.Visible = True
            CPlayer.songsearch3.Visible = False
            CPlayer.Timer83.Enabled = True
            CPlayer.songsearcherup3.Visible = True
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Despite its name, this button only minimizes this window.
    ''' </summary>
    Private Sub MesgFont_Click(sender As System.Object, e As System.EventArgs) Handles MesgFont.Click
        Try
            Me.WindowState = FormWindowState.Minimized
        Catch

        End Try
    End Sub

    Private Sub MainPlay_Click(sender As System.Object, e As System.EventArgs) Handles MainPlay.Click
        Try
            MainPause.Visible = True
            MainPlay.Visible = False
            ' The pause button is shown before CPlayer.player3 runs, so if that call throws, the
            ' buttons still read as playing.
            CPlayer.player3()
            CPlayer.cmplayer3.Visible = True
            My.Forms.Menu.Unpause.Enabled = True
        Catch

        End Try
    End Sub

    Private Sub PictureBox2_Click(sender As System.Object, e As System.EventArgs) Handles MainStop.Click

        ' These local button resets sit outside the Try, so this window returns to its stopped
        ' look even if a CPlayer update below throws.
        MainPause.Visible = False
        MainUnpause.Visible = False
        MainPlay.Visible = True
        Try
            CPlayer.playselec3.Visible = True
            CPlayer.Pause3.Visible = False
            CPlayer.Unpause3.Visible = False
            CPlayer.Timer3.Stop()
            CPlayer.Timer9.Stop()
            CPlayer.PicQuick3.BackgroundImage = My.Resources.Resources.photo
            CPlayer.ProgressBar3.Value = 0
            ' Clearing the URL comes last, after CPlayer's play button, timers, picture and
            ' progress bar have been reset.
            CPlayer.cmplayer3.URL = ""
        Catch

        End Try
    End Sub


    Private Sub ProgressBar1_Click(sender As System.Object, e As System.EventArgs) Handles ProgressBar1.Click
        Try
            ' This bar does not follow playback by itself. It only copies CPlayer's progress when
            ' clicked or when it gets focus.
            ProgressBar1.Value = CPlayer.ProgressBar3.Value

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Player1_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try

            ' Fades out on the UI thread before closing: opacity goes 0.9, 0.8 … 0.1 in nine 50 ms
            ' steps (about 450 ms). When o drops to 0 the loop ends.
            Dim o As Integer = 90
            Do
                Me.Opacity = o / 100
                Me.Refresh()
                Threading.Thread.Sleep(50)
                o = o + -10
            Loop Until o < 10

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Player1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try

            ' Fades in from 0 in steps of 0.1, 25 ms apart, which is about a dozen steps. The
            ' state sync below only happens after the fade has finished.
            Dim o As Double = 0
            Do
                Me.Opacity = o
                Me.Refresh()
                Threading.Thread.Sleep(25)
                o = o + 0.1
            Loop Until o > 1.1

            ' Each local transport button copies the visibility of its CPlayer counterpart, so
            ' opening this window reflects the current play, pause or unpause state.
            If CPlayer.playselec3.Visible = True Then
                MainPlay.Visible = True
            Else
                MainPlay.Visible = False
            End If
            If CPlayer.Pause3.Visible = True Then
                MainPause.Visible = True
            Else
                MainPause.Visible = False
            End If
            If CPlayer.Unpause3.Visible = True Then
                MainUnpause.Visible = True
            Else
                MainUnpause.Visible = False
            End If
            ' When repeat is off, only MainRepeat is set visible; MainUnRepeater keeps whatever
            ' visibility it had from the designer.
            If CPlayer.RepeatCB3.CheckState = CheckState.Checked Then
                MainRepeat.Visible = False
                MainUnRepeater.Visible = True
            Else
                MainRepeat.Visible = True
            End If
            MainTrackBar.Value = CPlayer.TrackBar3.Value
            LabelOpacity.Text = MainTrackBar.Value & "%"
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ProgressBar1_GotFocus(sender As System.Object, e As System.EventArgs) Handles ProgressBar1.GotFocus
        Try
            Me.ProgressBar1.Value = CPlayer.ProgressBar3.Value
        Catch ex As Exception

        End Try
    End Sub


    Private Sub PictureBox3_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox3.Click
        Try
            ' Steps back one track unless it is already at index 0; in that case the current track
            ' is reloaded. Example: index 3 becomes 2, and indexingNum1 shows "3" because it is
            ' one-based.
            If CPlayer.ChordsDJList3.SelectedIndex > 0 Then CPlayer.ChordsDJList3.SelectedIndex = CPlayer.ChordsDJList3.SelectedIndex - 1
            ' The volume is reapplied from CPlayer's slider before the new URL is set.
            CPlayer.cmplayer3.settings.volume = CPlayer.TrackBar3.Value
            CPlayer.cmplayer3.URL = CPlayer.ChordsDJList3.SelectedItem
            CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList3.SelectedItem
            CPlayer.indexingNum1.Text = CPlayer.ChordsDJList3.SelectedIndex + 1
        Catch
        End Try
    End Sub

    Private Sub PictureBox4_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox4.Click
        Try
            ' Next is only tried when there are at least two items. From the last index, the step
            ' past the end throws and the inner Catch skips the URL and label updates. Example: 5
            ' items at index 4 leads to an attempt at 5.
            If CPlayer.ChordsDJList3.Items.Count > 1 Then
                Try
                    CPlayer.ChordsDJList3.SelectedIndex = CPlayer.ChordsDJList3.SelectedIndex + 1
                    CPlayer.cmplayer3.settings.volume = CPlayer.TrackBar3.Value
                    CPlayer.cmplayer3.URL = CPlayer.ChordsDJList3.SelectedItem
                    CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList3.SelectedItem
                    CPlayer.indexingNum1.Text = CPlayer.ChordsDJList3.SelectedIndex + 1
                Catch
                End Try
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub MainPause_Click(sender As System.Object, e As System.EventArgs) Handles MainPause.Click
        Try
            ' The buttons swap before the stopped check. When nothing is playing, only this window
            ' changes and CPlayer's Unpause3 and the player stay as they were.
            MainUnpause.Visible = True
            MainPause.Visible = False
            If CPlayer.cmplayer3.playState = WMPLib.WMPPlayState.wmppsStopped Then
                Exit Sub
            End If
            CPlayer.Unpause3.Visible = True
            CPlayer.cmplayer3.Ctlcontrols.pause()
        Catch

        End Try
    End Sub

    Private Sub MainUnpause_Click(sender As System.Object, e As System.EventArgs) Handles MainUnpause.Click
        Try
            MainPause.Visible = True
            MainUnpause.Visible = False
            ' Resumes playback without checking the current state first, then sets CPlayer's
            ' pause/unpause buttons to match.
            CPlayer.cmplayer3.Ctlcontrols.play()
            CPlayer.Unpause3.Visible = False
            CPlayer.Pause3.Visible = True
        Catch

        End Try
    End Sub
    Private Sub MainRepeat_Click(sender As System.Object, e As System.EventArgs) Handles MainRepeat.Click
        Try
            MainRepeat.Visible = False
            MainUnRepeater.Visible = True
            ' Repeat state lives only in CPlayer.RepeatCB3. These two buttons just toggle it and
            ' swap which of them is visible.
            CPlayer.RepeatCB3.CheckState = CheckState.Checked

        Catch ex As Exception

        End Try
    End Sub

    Private Sub MainUnRepeater_Click(sender As System.Object, e As System.EventArgs) Handles MainUnRepeater.Click
        Try
            MainRepeat.Visible = True
            MainUnRepeater.Visible = False
            CPlayer.RepeatCB3.CheckState = CheckState.Unchecked

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Grab point for dragging the borderless window, in client coordinates. It is shared by the
    ''' form and the StopCollagebtn drag handlers.
    ''' </summary>
    Private mPrevPos As New Point
    Private Sub Player1_MouseMove(sender As Object, e As MouseEventArgs) Handles MyBase.MouseMove
        Try
            ' b is how far the pointer moved since the last event. While the left button is held,
            ' the window moves by b, and because the pointer then sits at e.Location - b relative
            ' to the moved window, mPrevPos stays at the grab point. Example: grab at (10,10) and
            ' move to (15,12); the window moves by (5,2) and mPrevPos stays (10,10).
            Dim b As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                Me.Location += b
                mPrevPos = e.Location - b
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LowerVolume_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles LowerVolume.MouseDown
        Try

            ' Mirrors RaiseVolume_MouseDown. At the trackbar minimum the decrement throws, and
            ' none of the three updates below take place.
            MainTrackBar.Value = MainTrackBar.Value - 1
            CPlayer.cmplayer3.settings.volume = (MainTrackBar.Value)
            CPlayer.TrackBar3.Value = MainTrackBar.Value
            LabelOpacity.Text = MainTrackBar.Value & "%"

        Catch
        End Try
    End Sub

    Private Sub MesgColor_Click(sender As System.Object, e As System.EventArgs) Handles MesgColor.Click
        Try
            ' Despite its name, this button closes the window, which runs the fade-out in the
            ' FormClosing handler.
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


    Private Sub MainAddSel_Click(sender As System.Object, e As System.EventArgs) Handles MainAddSel.Click
        Try
            ' TransitionList is cleared so that, in the non-empty branch, it holds only the files
            ' added in this call.
            CPlayer.TransitionList.Items.Clear()
            If CPlayer.ChordsDJList3.Items.Count = 0 Then
                Try
                    OpenFileDialog1.Multiselect = True
                    If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        ' Reset clears the dialog's settings, including Multiselect, which is why
                        ' Multiselect is set again before every ShowDialog.
                        OpenFileDialog1.Reset()
                        Exit Sub
                    End If
                    For Each f As String In OpenFileDialog1.FileNames
                        CPlayer.ChordsDJList3.Items.Add(f)
                    Next
                    ' For a fresh list, the total and not-played counters start at the number of
                    ' files picked, and the played and fade counters start at 0.
                    CPlayer.trackPlayer3Notplay.Text = CPlayer.ChordsDJList3.Items.Count
                    CPlayer.trackPlayer3.Text = CPlayer.ChordsDJList3.Items.Count
                    CPlayer.trackPlayer3Played.Text = 0
                    CPlayer.FadesInTime3.Text = 0
                    CPlayer.TCount3.Text = CPlayer.ChordsDJList3.Items.Count
                    ' With Option Strict off, the string literals are converted to integers, so
                    ' this selects the first item when nothing is selected.
                    If CPlayer.ChordsDJList3.SelectedIndex = "-1" Then
                        CPlayer.ChordsDJList3.SelectedIndex = "0"
                    End If
                Catch Ex As Exception

                End Try

            Else
                CPlayer.TransitionList.Items.Clear()

                Try
                    OpenFileDialog1.Multiselect = True
                    If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                        Exit Try
                    End If
                    For Each f As String In OpenFileDialog1.FileNames
                        CPlayer.ChordsDJList3.Items.Add(f)
                        CPlayer.TransitionList.Items.Add(f)
                    Next
                    CPlayer.TCount3.Text = CPlayer.ChordsDJList3.Items.Count
                    If CPlayer.ChordsDJList3.SelectedIndex = "-1" Then
                        CPlayer.ChordsDJList3.SelectedIndex = "0"
                    End If
                    ' Adds only the newly picked files to the existing counters. Example: "4" plus
                    ' 3 new files gives 7. If either label's text is not numeric, CDbl throws here
                    ' after the files have already been added and TCount3 updated.
                    CPlayer.trackPlayer3Notplay.Text = CDbl(CPlayer.trackPlayer3Notplay.Text) + CPlayer.TransitionList.Items.Count
                    CPlayer.trackPlayer3.Text = CDbl(CPlayer.trackPlayer3.Text) + CPlayer.TransitionList.Items.Count
                Catch ex As Exception

                End Try
            End If
        Catch

        End Try
    End Sub


    Private Sub LowerVolumeTimer_Click(sender As System.Object, e As System.EventArgs) Handles LowerVolumeTimer.Click
        Try
            ' The two timer buttons only start CPlayer timers; what happens after that is up to
            ' those timers.
            CPlayer.Timer27.Start()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub RaiseVolumeTimer_Click(sender As System.Object, e As System.EventArgs) Handles RaiseVolumeTimer.Click
        Try
            CPlayer.Timer35.Start()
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
    Private Sub StopCollagebtn_MouseMove(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles StopCollagebtn.MouseMove
        Try    'Mover Imagen con el Mouse
            ' Same drag logic as Player1_MouseMove, but e is relative to StopCollagebtn, so
            ' dragging on the button moves the whole window by the same amount.
            Dim b As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = MouseButtons.Left Then
                Me.Location += b
                mPrevPos = e.Location - b
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
