' Drives a compact control window for playback that lives on the CPlayer form. It keeps no
' playback state of its own. On Load it mirrors CPlayer's buttons, repeat check box and TrackBar7,
' and each click writes back to CPlayer's Windows Media Player control cmplayer7 and its companion
' controls. Volume flows from MainTrackBar to cmplayer7.settings.volume and TrackBar7, and track
' stepping and file adding act on CPlayer.ChordsDJList7, whose item strings serve as media URLs.
' Almost every step sits in a Try with an empty Catch, so a failure silently drops the rest of its
' handler.
Imports System
Imports WMPLib
Public Class Player7

    ''' <summary>
    ''' Swaps CPlayer's GroupUp7 for Groupdown7 and enables Timer63. When playergrpcontrls7 is not
    ''' exactly 38 pixels high, it also swaps songsearcherup7 for songsearch7 and enables Timer95.
    ''' </summary>
    Private Sub RaiseVolume_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RaiseVolume.Click
        Try
            If CPlayer.playergrpcontrls7.Height <> 38 Then
                CPlayer.songsearcherup7.Visible = False
                CPlayer.Timer95.Enabled = True
                CPlayer.songsearch7.Visible = True
            End If
            CPlayer.GroupUp7.Visible = False
            CPlayer.Timer63.Enabled = True
            CPlayer.Groupdown7.Visible = True

        Catch
        End Try
    End Sub

    Private Sub RaiseVolume_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RaiseVolume.MouseDown
        Try
            ' At the Maximum of 100 this increment throws, and the empty Catch skips the
            ' volume, CPlayer.TrackBar7 and label updates.
            MainTrackBar.Value += 1
            ' All three targets copy MainTrackBar.Value after the increment, so one press moves
            ' the player volume, TrackBar7 and the label together by exactly 1.
            CPlayer.cmplayer7.settings.volume = MainTrackBar.Value
            CPlayer.TrackBar7.Value = MainTrackBar.Value
            LabelOpacity.Text = MainTrackBar.Value & "%"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' LabelOpacity only shows while the pointer rests on a volume button; its text is kept current
    ''' by the volume handlers even while it is hidden.
    ''' </summary>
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

    ''' <summary>
    ''' Dragging the slider applies the same three updates as the step buttons, without a step.
    ''' </summary>
    Private Sub MainTrackBar_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainTrackBar.Scroll
        Try
            CPlayer.cmplayer7.settings.volume = MainTrackBar.Value
            CPlayer.TrackBar7.Value = MainTrackBar.Value
            LabelOpacity.Text = MainTrackBar.Value & "%"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Unlike RaiseVolume_Click, this has no height check: it always shows GroupUp7 and
    ''' songsearcherup7, hides their counterparts, and enables Timer62 and Timer87.
    ''' </summary>
    Private Sub LowerVolume_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LowerVolume.Click
        Try
            CPlayer.Groupdown7.Visible = False
            CPlayer.Timer62.Enabled = True
            CPlayer.GroupUp7.Visible = True
            CPlayer.songsearch7.Visible = False
            CPlayer.Timer87.Enabled = True
            CPlayer.songsearcherup7.Visible = True
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The MesgFont button minimizes this window, while MesgColor closes it.
    ''' </summary>
    Private Sub MesgFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MesgFont.Click
        Try
            Me.WindowState = FormWindowState.Minimized
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Swaps Play for Pause here, then calls CPlayer.player7 and makes cmplayer7 visible. If
    ''' player7 throws, the button swap has already happened.
    ''' </summary>
    Private Sub MainPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainPlay.Click
        Try
            MainPause.Visible = True
            MainPlay.Visible = False
            CPlayer.player7()
            CPlayer.cmplayer7.Visible = True
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The three local button changes sit outside the Try, so this window returns to its Play state
    ''' even if a CPlayer step below fails.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainStop.Click
        MainPause.Visible = False
        MainUnpause.Visible = False
        MainPlay.Visible = True
        Try
            CPlayer.playselec7.Visible = True
            CPlayer.Pause7.Visible = False
            CPlayer.Unpause7.Visible = False
            CPlayer.Timer13.Stop()
            CPlayer.Timer19.Stop()
            CPlayer.PicQuick7.BackgroundImage = My.Resources.photo
            CPlayer.ProgressBar7.Value = 0
            ' The progress bar, artwork and timers are reset first, and clearing the URL last
            ' unloads the media.
            CPlayer.cmplayer7.URL = ""
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' ProgressBar1 does not follow playback by itself; it copies CPlayer.ProgressBar7 only when
    ''' clicked or focused.
    ''' </summary>
    Private Sub ProgressBar1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgressBar1.Click
        Try
            ProgressBar1.Value = CPlayer.ProgressBar7.Value
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Player1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Opacity steps from 0.9 down to 0.1. After the 0.1 pass fade becomes 0 and the loop
            ' ends, so nine 50 ms steps block the UI thread for about 450 ms. e.Cancel is never
            ' set, so closing proceeds.
            Dim fade As Integer = 90
            Do
                ' Every time the loop runs, we will assign the new value of the variable fade to the Opacity
                Me.Opacity = fade / 100
                ' Refresh the form
                Me.Refresh()
                ' Stop for 50ms so that the change is visible
                System.Threading.Thread.Sleep(50)
                ' Take 10
                fade = fade - 10
                ' Do this until the variable is less than 10 which means the form has faded away
            Loop Until fade < 10
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Player1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' Define a double variable and start it at 0
            Dim fade As Double = 0
            ' fade grows by 0.1 per pass and stops only after passing 1.1, so roughly a dozen 25
            ' ms passes block the thread. Form.Opacity clamps values above 1 to fully opaque.
            Do
                ' Every time the loop runs, we will assign the new value of the variable fade to the Opacity
                Me.Opacity = fade
                ' Refresh the form
                Me.Refresh()
                ' Stop for 25ms so that the change is visible
                System.Threading.Thread.Sleep(25)
                ' Add this value to the opacity
                fade += 0.1
                ' Do this until the variable is greater than 1.1 which means the form has completely appeared
            Loop Until fade > 1.1

            ' This and the next two checks copy CPlayer's Play, Pause and Unpause visibility onto
            ' this window's buttons.
            If CPlayer.playselec7.Visible = True Then
                MainPlay.Visible = True
            Else
                MainPlay.Visible = False
            End If


            If CPlayer.Pause7.Visible = True Then
                MainPause.Visible = True
            Else
                MainPause.Visible = False
            End If

            If CPlayer.Unpause7.Visible = True Then
                MainUnpause.Visible = True
            Else
                MainUnpause.Visible = False
            End If

            ' With repeat already on, MainUnRepeater is shown in place of MainRepeat.
            If CPlayer.RepeatCB7.CheckState = CheckState.Checked Then
                MainRepeat.Visible = False
                MainUnRepeater.Visible = True
            Else : MainRepeat.Visible = True
                MainUnRepeater.Visible = False
            End If


            ' The volume is read from TrackBar7, not cmplayer7. If that value lies outside
            ' MainTrackBar's range, the assignment throws and the label keeps its old text.
            MainTrackBar.Value = CPlayer.TrackBar7.Value
            LabelOpacity.Text = MainTrackBar.Value & "%"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ProgressBar1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgressBar1.GotFocus
        Try
            ProgressBar1.Value = CPlayer.ProgressBar7.Value
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Steps back one track and plays it. Example: SelectedIndex 3 becomes 2, the URL becomes item
    ''' 2's text, and indexingNum1 shows 3, a one-based position.
    ''' </summary>
    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        Try
            ' At the first item the index stays, and that item plays again.
            If CPlayer.ChordsDJList7.SelectedIndex > 0 Then CPlayer.ChordsDJList7.SelectedIndex = CPlayer.ChordsDJList7.SelectedIndex - 1
            ' Volume is reapplied from TrackBar7 before the new URL loads.
            CPlayer.cmplayer7.settings.volume = CPlayer.TrackBar7.Value
            CPlayer.cmplayer7.URL = CPlayer.ChordsDJList7.SelectedItem
            CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList7.SelectedItem
            CPlayer.indexingNum1.Text = CPlayer.ChordsDJList7.SelectedIndex + 1
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Advances one track only when the list holds more than one item; with a single item nothing
    ''' happens.
    ''' </summary>
    Private Sub PictureBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        Try

            If CPlayer.ChordsDJList7.Items.Count > 1 Then
                Try
                    ' At the last item the new index equals Items.Count, so the assignment throws
                    ' and the inner Catch leaves the current track playing. From SelectedIndex -1
                    ' this selects item 0.
                    CPlayer.ChordsDJList7.SelectedIndex = CPlayer.ChordsDJList7.SelectedIndex + 1
                    CPlayer.cmplayer7.settings.volume = CPlayer.TrackBar7.Value
                    CPlayer.cmplayer7.URL = CPlayer.ChordsDJList7.SelectedItem
                    CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList7.SelectedItem
                    CPlayer.indexingNum1.Text = CPlayer.ChordsDJList7.SelectedIndex + 1
                Catch
                End Try
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' When cmplayer7 is stopped, only this window's buttons swap. Otherwise CPlayer's Unpause7 is
    ''' shown and playback pauses.
    ''' </summary>
    Private Sub MainPause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainPause.Click
        Try
            MainUnpause.Visible = True
            MainPause.Visible = False
            If CPlayer.cmplayer7.playState = WMPPlayState.wmppsStopped Then
            Else
                CPlayer.Unpause7.Visible = True
                CPlayer.cmplayer7.Ctlcontrols.pause()
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Resumes playback and swaps the Pause and Unpause buttons back, both here and on CPlayer.
    ''' </summary>
    Private Sub MainUnpause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainUnpause.Click
        Try
            MainPause.Visible = True
            MainUnpause.Visible = False
            CPlayer.cmplayer7.Ctlcontrols.play()
            CPlayer.Unpause7.Visible = False
            CPlayer.Pause7.Visible = True
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Repeat is held only in CPlayer.RepeatCB7's check state. These two buttons toggle it and swap
    ''' visibility to match what Load shows.
    ''' </summary>
    Private Sub MainRepeat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainRepeat.Click
        Try
            MainRepeat.Visible = False
            MainUnRepeater.Visible = True
            CPlayer.RepeatCB7.CheckState = CheckState.Checked
        Catch ex As Exception
        End Try
    End Sub

    Private Sub MainUnRepeater_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainUnRepeater.Click
        Try
            MainRepeat.Visible = True
            MainUnRepeater.Visible = False
            CPlayer.RepeatCB7.CheckState = CheckState.Unchecked
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Drag anchor in the client coordinates of whichever control raised the move; both MouseMove
    ''' handlers share it.
    ''' </summary>
    Private mPrevPos As Point = New Point()

    Private Sub Player1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        Try
            ' d is how far the pointer moved since the last event. Example: with anchor (10,10),
            ' the pointer at (15,12) and the left button down, d is (5,2) and the form moves by
            ' (5,2). The anchor becomes (15,12)-(5,2) = (10,10), where the pointer now sits
            ' relative to the moved form.
            Dim d As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location = Me.Location + d
                mPrevPos = e.Location - d
            Else
                ' Without the left button the anchor just follows the pointer, so a drag starts
                ' from where the button goes down.
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    Private Sub LowerVolume_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LowerVolume.MouseDown
        Try
            ' Mirrors RaiseVolume_MouseDown. At the bar's Minimum the decrement throws, and the
            ' Catch skips the player, TrackBar7 and label updates.
            MainTrackBar.Value -= 1
            CPlayer.cmplayer7.settings.volume = MainTrackBar.Value
            CPlayer.TrackBar7.Value = MainTrackBar.Value
            LabelOpacity.Text = MainTrackBar.Value & "%"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Close raises FormClosing, so the fade-out runs before the window goes.
    ''' </summary>
    Private Sub MesgColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MesgColor.Click
        Try
            Me.Close()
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

    ''' <summary>
    ''' Appends the files chosen in OpenFileDialog1 to ChordsDJList7. TransitionList is cleared
    ''' first, so in the non-empty branch it holds only this batch.
    ''' </summary>
    Private Sub MainAddSel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainAddSel.Click
        Try
            CPlayer.TransitionList.Items.Clear()
            ' For an empty list, trackPlayer7Notplay, trackPlayer7 and TCount7 take the new count,
            ' and trackPlayer7Played and FadesInTime7 go to 0.
            If CPlayer.ChordsDJList7.Items.Count = 0 Then
                Dim fs As [String]
                Try
                    OpenFileDialog1.Multiselect = True
                    ' Cancel resets the dialog, including Multiselect, and leaves the list
                    ' unchanged. Multiselect is therefore set again before each showing.
                    If OpenFileDialog1.ShowDialog = DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                        Return
                    Else
                        For Each fs In OpenFileDialog1.FileNames
                            CPlayer.ChordsDJList7.Items.Add(fs)
                        Next

                        CPlayer.trackPlayer7Notplay.Text = CPlayer.ChordsDJList7.Items.Count
                        CPlayer.trackPlayer7.Text = CPlayer.ChordsDJList7.Items.Count
                        CPlayer.trackPlayer7Played.Text = 0
                        CPlayer.FadesInTime7.Text = 0
                        CPlayer.TCount7.Text = CPlayer.ChordsDJList7.Items.Count
                        ' SelectedIndex is compared and assigned through VB's implicit
                        ' string-to-number conversion, so an unselected list gets its first item
                        ' selected.
                        If CPlayer.ChordsDJList7.SelectedIndex = "-1" Then
                            CPlayer.ChordsDJList7.SelectedIndex = "0"
                        End If
                    End If
                Catch ex As Exception
                End Try
            Else
                CPlayer.TransitionList.Items.Clear()
                Dim fa As [String]
                Try
                    OpenFileDialog1.Multiselect = True
                    If OpenFileDialog1.ShowDialog = DialogResult.Cancel Then
                        OpenFileDialog1.Reset()
                        Return
                    Else
                        For Each fa In OpenFileDialog1.FileNames
                            CPlayer.ChordsDJList7.Items.Add(fa)
                            ' Each new path also goes into TransitionList, whose count afterwards
                            ' equals the number added in this batch.
                            CPlayer.TransitionList.Items.Add(fa)
                        Next

                        CPlayer.TCount7.Text = CPlayer.ChordsDJList7.Items.Count
                        If CPlayer.ChordsDJList7.SelectedIndex = "-1" Then
                            CPlayer.ChordsDJList7.SelectedIndex = "0"
                        End If

                        ' Text plus an Integer is numeric addition in VB, so both counters grow by
                        ' the batch size: "3" with 2 new files becomes 5.
                        CPlayer.trackPlayer7Notplay.Text = CPlayer.trackPlayer7Notplay.Text + CPlayer.TransitionList.Items.Count
                        CPlayer.trackPlayer7.Text = CPlayer.trackPlayer7.Text + CPlayer.TransitionList.Items.Count
                    End If
                Catch ex As Exception
                End Try
            End If
        Catch
        End Try
    End Sub


    ''' <summary>
    ''' These two buttons only start CPlayer's Timer31 or Timer39 and change nothing on this window.
    ''' </summary>
    Private Sub LowerVolumeTimer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LowerVolumeTimer.Click
        Try
            CPlayer.Timer31.Start()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RaiseVolumeTimer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RaiseVolumeTimer.Click
        Try
            CPlayer.Timer39.Start()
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
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same drag logic as the form's MouseMove, but e is in StopCollagebtn's coordinates.
    ''' The anchor resets whenever the pointer moves there without the left button.
    ''' </summary>
    Private Sub StopCollagebtn_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles StopCollagebtn.MouseMove
        Try
            Dim d As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location = Me.Location + d
                mPrevPos = e.Location - d
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

End Class
