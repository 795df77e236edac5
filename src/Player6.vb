' A small window that mirrors and drives player 6 on the CPlayer form, whose media player
' cmplayer6 and controls hold all the real state. On load it fades in and copies CPlayer's play,
' pause, repeat and volume state into its own buttons and MainTrackBar. Later handlers push each
' change back to CPlayer, so the two sets of controls stay in step. Every handler swallows
' exceptions with an empty Catch, so an out-of-range value or a failed player call just stops that
' handler where it is. Two MouseMove handlers share mPrevPos so the window can be dragged from its
' surface or from StopCollagebtn.
Option Compare Text

Public Class Player6

    ''' <summary>
    ''' Cursor position, in the sender's client coordinates, at which the last drag step was
    ''' anchored. It is shared by both MouseMove handlers.
    ''' </summary>
    Private mPrevPos As System.Drawing.Point = New Point

    Private Sub RaiseVolume_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RaiseVolume.Click
        Try
            ' At any height other than 38 the search panels are swapped as well; at 38 only the
            ' GroupUp6/Groupdown6 panels change. A press also fires RaiseVolume_MouseDown before
            ' this Click, so each click both steps the volume and swaps the panels.
            If CPlayer.playergrpcontrls6.Height <> 38 Then
                CPlayer.songsearcherup6.Visible = False
                CPlayer.Timer94.Enabled = True
                CPlayer.songsearch6.Visible = True
            End If
            CPlayer.GroupUp6.Visible = False
            CPlayer.Timer61.Enabled = True
            CPlayer.Groupdown6.Visible = True
        Catch
        End Try
    End Sub

    Private Sub RaiseVolume_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RaiseVolume.MouseDown
        Try
            ' At Maximum (100) this throws ArgumentOutOfRangeException. The empty Catch then skips
            ' the player volume, the deck trackbar and label.
            MainTrackBar.Value += 1
            CPlayer.cmplayer6.settings.volume = MainTrackBar.Value
            CPlayer.TrackBar6.Value = MainTrackBar.Value
            ' The label shows the percentage, for example a value of 42 becomes "42%".
            LabelOpacity.Text = MainTrackBar.Value & "%"
        Catch
        End Try
    End Sub

    Private Sub RaiseVolume_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles RaiseVolume.MouseHover
        Try
            LabelOpacity.Visible = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub RaiseVolume_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles RaiseVolume.MouseLeave
        Try
            LabelOpacity.Visible = False
        Catch ex As Exception

        End Try
    End Sub

    Private Sub MainTrackBar_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles MainTrackBar.Scroll
        Try
            ' The player volume, CPlayer's TrackBar6 and the label all take MainTrackBar's value.
            ' If TrackBar6 cannot hold that value, the throw leaves the label showing the old
            ' percentage.
            CPlayer.cmplayer6.settings.volume = MainTrackBar.Value
            CPlayer.TrackBar6.Value = MainTrackBar.Value
            LabelOpacity.Text = MainTrackBar.Value & "%"
        Catch
        End Try
    End Sub

    Private Sub LowerVolume_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LowerVolume.Click
        Try
            ' This is the mirror image of RaiseVolume_Click, except that the search panels are
            ' swapped every time and no height check is made.
            CPlayer.Groupdown6.Visible = False
            CPlayer.Timer60.Enabled = True
            CPlayer.GroupUp6.Visible = True
            CPlayer.songsearch6.Visible = False
            CPlayer.Timer86.Enabled = True
            CPlayer.songsearcherup6.Visible = True
        Catch
        End Try
    End Sub

    Private Sub MesgFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MesgFont.Click
        Try
            ' Minimizes this window only, and playback continues.
            Me.WindowState = FormWindowState.Minimized
        Catch
        End Try
    End Sub

    Private Sub MainPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainPlay.Click
        Try
            ' The buttons are swapped before CPlayer.player6 runs, so if that call throws, Pause
            ' stays shown while nothing plays.
            MainPause.Visible = True
            MainPlay.Visible = False
            CPlayer.player6()
            CPlayer.cmplayer6.Visible = True
        Catch
        End Try
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainStop.Click
        ' These local buttons are reset outside the Try, so they return to the stopped look even
        ' if the CPlayer updates below fail.
        MainPause.Visible = False
        MainUnpause.Visible = False
        MainPlay.Visible = True
        Try
            CPlayer.playselec6.Visible = True
            CPlayer.Pause6.Visible = False
            CPlayer.Unpause6.Visible = False
            CPlayer.Timer6.Stop()
            CPlayer.Timer12.Stop()
            CPlayer.PicQuick6.BackgroundImage = My.Resources.Resources.photo
            CPlayer.ProgressBar6.Value = 0
            ' Clearing the URL unloads the current media after the timers are stopped and the
            ' progress bar is zeroed.
            CPlayer.cmplayer6.URL = ""
        Catch
        End Try
    End Sub

    Private Sub ProgressBar1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgressBar1.Click
        Try
            ' This form's bar is only refreshed on click or focus, as a one-off copy of
            ' CPlayer.ProgressBar6. It throws, and keeps its old value, if that value is past
            ' ProgressBar1's range.
            ProgressBar1.Value = CPlayer.ProgressBar6.Value
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Player1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Fades out before closing. Opacity runs 0.9, 0.8 and so on down to 0.1, nine steps of
            ' 50 ms. The loop blocks the UI thread for about 450 ms.
            Dim no1 As Integer = 90
            Do
                Me.Opacity = no1 / 100
                Me.Refresh()
                Threading.Thread.Sleep(50)
                no1 += -10
            Loop Until no1 < 10
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Player1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Fades in from 0 in steps of 0.1 every 25 ms until the counter passes 1.1, about a
            ' dozen steps. Form.Opacity clamps anything above 1.
            Dim no As Double = 0
            Do
                Me.Opacity = no
                Me.Refresh()
                Threading.Thread.Sleep(25)
                no += 0.1
            Loop Until no > 1.1
            ' Each local button copies the visibility of its counterpart on CPlayer, so the window
            ' opens showing the same play, pause and unpause state as the main deck.
            If CPlayer.playselec6.Visible = True Then
                MainPlay.Visible = True
            Else
                MainPlay.Visible = False
            End If
            If CPlayer.Pause6.Visible = True Then
                MainPause.Visible = True
            Else
                MainPause.Visible = False
            End If
            If CPlayer.Unpause6.Visible = True Then
                MainUnpause.Visible = True
            Else
                MainUnpause.Visible = False
            End If
            ' A checked RepeatCB6 means repeat is on, so UnRepeat is shown in place of Repeat.
            If CPlayer.RepeatCB6.CheckState = CheckState.Checked Then
                MainRepeat.Visible = False
                MainUnRepeater.Visible = True
            Else
                MainRepeat.Visible = True
            End If

            ' If TrackBar6 holds a value outside MainTrackBar's range, this throws and the label
            ' keeps its designer text.
            MainTrackBar.Value = CPlayer.TrackBar6.Value
            LabelOpacity.Text = MainTrackBar.Value & "%"

        Catch ex As Exception

        End Try
    End Sub

    Private Sub ProgressBar1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProgressBar1.GotFocus
        Try
            ProgressBar1.Value = CPlayer.ProgressBar6.Value
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        Try
            ' Steps back one track. At index 0 (or with nothing selected), the same item is
            ' reloaded from the start. Volume is reapplied from TrackBar6 before the new URL
            ' loads.
            If CPlayer.ChordsDJList6.SelectedIndex > 0 Then CPlayer.ChordsDJList6.SelectedIndex -= 1
            CPlayer.cmplayer6.settings.volume = CPlayer.TrackBar6.Value
            CPlayer.cmplayer6.URL = CPlayer.ChordsDJList6.SelectedItem
            CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList6.SelectedItem
            ' The shown position is 1-based, for example SelectedIndex 2 displays "3".
            CPlayer.indexingNum1.Text = CPlayer.ChordsDJList6.SelectedIndex + 1
        Catch
        End Try
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        Try
            ' Needs at least two items. At the last index the increment throws, for example moving
            ' from 4 to 5 with five items, and the inner Catch leaves the track and labels as they
            ' were.
            If CPlayer.ChordsDJList6.Items.Count > 1 Then
                Try
                    CPlayer.ChordsDJList6.SelectedIndex += 1
                    CPlayer.cmplayer6.settings.volume = CPlayer.TrackBar6.Value
                    CPlayer.cmplayer6.URL = CPlayer.ChordsDJList6.SelectedItem
                    CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList6.SelectedItem
                    CPlayer.indexingNum1.Text = CPlayer.ChordsDJList6.SelectedIndex + 1
                Catch
                End Try
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub MainPause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainPause.Click
        Try
            ' The local buttons flip even when the player is stopped. In that case CPlayer's
            ' Unpause6 is left untouched and nothing is paused.
            MainUnpause.Visible = True
            MainPause.Visible = False
            If CPlayer.cmplayer6.playState = WMPLib.WMPPlayState.wmppsStopped Then
                Exit Sub
            Else
                CPlayer.Unpause6.Visible = True
                CPlayer.cmplayer6.Ctlcontrols.pause()
            End If
        Catch
        End Try
    End Sub

    Private Sub MainUnpause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainUnpause.Click
        Try
            MainPause.Visible = True
            MainUnpause.Visible = False

            ' Resumes playback and restores CPlayer's Pause6 and Unpause6 pair to match this
            ' form's buttons.
            CPlayer.cmplayer6.Ctlcontrols.play()
            CPlayer.Unpause6.Visible = False
            CPlayer.Pause6.Visible = True
        Catch
        End Try
    End Sub

    Private Sub MainRepeat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainRepeat.Click
        Try
            MainRepeat.Visible = False
            MainUnRepeater.Visible = True
            ' The checkbox on CPlayer is the stored repeat state that Player6_Load reads back when
            ' this window opens again.
            CPlayer.RepeatCB6.CheckState = CheckState.Checked
        Catch ex As Exception

        End Try
    End Sub

    Private Sub MainUnRepeater_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainUnRepeater.Click
        Try
            MainRepeat.Visible = True
            MainUnRepeater.Visible = False
            CPlayer.RepeatCB6.CheckState = CheckState.Unchecked
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Player1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Try
            ' dif is how far the cursor moved since the anchor. Moving the window by dif carries
            ' the client origin with it, so e.Location - dif equals the old anchor. For example,
            ' with the anchor at (10,10) and the cursor at (15,12), the window moves by (5,2) and
            ' the anchor stays (10,10). The grabbed point therefore stays under the cursor.
            Dim dif = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location = Me.Location + dif
                mPrevPos = e.Location - dif
            Else
                ' With no left button held, the anchor just follows the cursor, so a drag starts
                ' from wherever the button is pressed.
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    Private Sub LowerVolume_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LowerVolume.MouseDown
        Try
            ' At 0 the decrement throws, and the volume, deck trackbar and label are left unchanged.
            MainTrackBar.Value -= 1
            CPlayer.cmplayer6.settings.volume = MainTrackBar.Value
            CPlayer.TrackBar6.Value = MainTrackBar.Value
            LabelOpacity.Text = MainTrackBar.Value & "%"
        Catch
        End Try
    End Sub

    Private Sub MesgColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MesgColor.Click
        Try
            ' Closing runs the fade-out in Player1_FormClosing first.
            Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LowerVolume_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles LowerVolume.MouseHover
        Try
            LabelOpacity.Visible = True
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LowerVolume_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LowerVolume.MouseLeave
        Try
            LabelOpacity.Visible = False
        Catch ex As Exception
        End Try
    End Sub

    Private Sub MainAddSel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainAddSel.Click
        Try
            ' TransitionList is cleared so that afterwards it holds only the files added by this
            ' call.
            CPlayer.TransitionList.Items.Clear()
            If CPlayer.ChordsDJList6.Items.Count = 0 Then
                Try
                    ' Multiselect is set before every ShowDialog because Reset, run on Cancel,
                    ' returns it to its default.
                    OpenFileDialog1.Multiselect = True
                    If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                    Else

                        For Each sFile As String In OpenFileDialog1.FileNames
                            CPlayer.ChordsDJList6.Items.Add(sFile)
                        Next
                        ' For a list that started empty, all added files count as not yet played,
                        ' and the played count and FadesInTime6 restart at 0.
                        CPlayer.trackPlayer6Notplay.Text = CPlayer.ChordsDJList6.Items.Count
                        CPlayer.trackPlayer6.Text = CPlayer.ChordsDJList6.Items.Count

                        CPlayer.trackPlayer6Played.Text = 0
                        CPlayer.FadesInTime6.Text = 0
                        CPlayer.TCount6.Text = CPlayer.ChordsDJList6.Items.Count

                        ' The Integer is compared numerically with "-1". When nothing is selected,
                        ' the first item gets selected.
                        If CPlayer.ChordsDJList6.SelectedIndex = "-1" Then CPlayer.ChordsDJList6.SelectedIndex = "0"
                    End If
                Catch ex As Exception
                End Try
            Else
                ' Called again here, but it was already cleared at the top of the method, so this
                ' repeats the earlier clear.
                CPlayer.TransitionList.Items.Clear()
                Try
                    OpenFileDialog1.Multiselect = True
                    If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                    Else
                        For Each sFile As String In OpenFileDialog1.FileNames
                            CPlayer.ChordsDJList6.Items.Add(sFile)
                            CPlayer.TransitionList.Items.Add(sFile)
                        Next
                        CPlayer.TCount6.Text = CPlayer.ChordsDJList6.Items.Count
                        If CPlayer.ChordsDJList6.SelectedIndex = "-1" Then CPlayer.ChordsDJList6.SelectedIndex = "0"
                        ' VB's + with numeric text and an Integer adds the numbers, so a label
                        ' reading "4" plus 3 new files becomes "7". Non-numeric label text throws
                        ' here and leaves trackPlayer6 unchanged.
                        CPlayer.trackPlayer6Notplay.Text = CPlayer.trackPlayer6Notplay.Text + CPlayer.TransitionList.Items.Count
                        CPlayer.trackPlayer6.Text = CPlayer.trackPlayer6.Text + CPlayer.TransitionList.Items.Count
                    End If
                Catch ex As Exception
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LowerVolumeTimer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LowerVolumeTimer.Click
        Try
            ' Starts CPlayer.Timer30 and does nothing else; the timer's own handler on CPlayer
            ' decides what happens next.
            CPlayer.Timer30.Start()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub RaiseVolumeTimer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RaiseVolumeTimer.Click
        Try
            CPlayer.Timer38.Start()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LowerVolumeTimer_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles LowerVolumeTimer.MouseHover
        Try
            LabelOpacity.Visible = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub RaiseVolumeTimer_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles RaiseVolumeTimer.MouseHover
        Try
            LabelOpacity.Visible = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub RaiseVolumeTimer_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles RaiseVolumeTimer.MouseLeave
        Try
            LabelOpacity.Visible = False
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LowerVolumeTimer_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LowerVolumeTimer.MouseLeave
        Try
            LabelOpacity.Visible = False
        Catch

        End Try
    End Sub

    Private Sub StopCollagebtn_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles StopCollagebtn.MouseMove
        Try
            ' This uses the same drag arithmetic as Player1_MouseMove, but e is relative to
            ' StopCollagebtn. Because both handlers share mPrevPos, the anchor is stored in
            ' whichever control's coordinates handled the last move.
            Dim dif = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location = Me.Location + dif
                mPrevPos = e.Location - dif
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub
End Class
