''' <summary>
''' A small companion window that drives and mirrors player 8 on the CPlayer form, acting directly
''' on CPlayer's controls and on its cmplayer8 Windows Media Player control. Volume flows from
''' MainTrackBar, moved by scrolling or by one-step presses, into cmplayer8's volume,
''' CPlayer.TrackBar8 and the percentage label. On Load the flow reverses: CPlayer's button
''' visibility, repeat check and TrackBar8 value are copied into this window. The only state of its
''' own is mPrevPos, which the two drag handlers share. Nearly every handler swallows exceptions in
''' an empty Catch, so a failing step silently skips the rest of that handler.
''' </summary>
Public Class PlayerOcho


    'mouse down para desplazar los controles
    Private mPrevPos As New Point
    ''' <summary>
    ''' MouseDown runs before Click, so one press raises the volume a step and then swaps CPlayer's
    ''' groups: Groupdown8 is shown and Timer65 started.
    ''' </summary>
    Private Sub RaiseVolume_Click(sender As System.Object, e As System.EventArgs) Handles RaiseVolume.Click
        Try
            ' At a height of exactly 38 the song search controls are left alone and only the group
            ' swap below runs.
            If CPlayer.playergrpcontrls8.Height = 38 Then
            Else
                CPlayer.songsearcherup8.Visible = False
                CPlayer.Timer96.Enabled = True
                CPlayer.songsearch8.Visible = True
            End If
            CPlayer.GroupUp8.Visible = False
            CPlayer.Timer65.Enabled = True
            CPlayer.Groupdown8.Visible = True
        Catch
        End Try
    End Sub
    Private Sub RaiseVolume_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles RaiseVolume.MouseDown
        Try
            ' The bar steps first, and the player, the CPlayer bar and the label take its new
            ' value. At 50 the volume, this bar and TrackBar8 get 51 and the label "51%". At 100
            ' the step throws and the Catch leaves everything unchanged.
            MainTrackBar.Value = MainTrackBar.Value + 1
            CPlayer.cmplayer8.settings.volume = MainTrackBar.Value
            CPlayer.TrackBar8.Value = MainTrackBar.Value
            LabelOpacity.Text = MainTrackBar.Value & "%"
        Catch
        End Try
    End Sub

    Private Sub LowerVolume_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles LowerVolume.MouseDown
        Try
            ' Mirror of RaiseVolume_MouseDown going down. At 50 the volume, this bar and
            ' TrackBar8 get 49 and the label "49%". At 0 the step throws and nothing changes.
            MainTrackBar.Value = MainTrackBar.Value - 1
            CPlayer.cmplayer8.settings.volume = MainTrackBar.Value
            CPlayer.TrackBar8.Value = MainTrackBar.Value
            LabelOpacity.Text = MainTrackBar.Value & "%"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The percentage label shows only while the pointer is over a volume button; the Exit Sub in
    ''' the Catch ends the handler just as falling through would.
    ''' </summary>
    Private Sub RaiseVolume_MouseHover(sender As System.Object, e As System.EventArgs) Handles RaiseVolume.MouseHover
        Try
            LabelOpacity.Visible = True
        Catch ex As Exception
            Exit Sub
        End Try

    End Sub
    Private Sub RaiseVolume_MouseLeave(sender As System.Object, e As System.EventArgs) Handles RaiseVolume.MouseLeave
        Try
            LabelOpacity.Visible = False
        Catch ex As Exception
            Exit Sub
        End Try

    End Sub
    ''' <summary>
    ''' A scroll always yields a value inside MainTrackBar's range, so unlike the step buttons the
    ''' bar itself never throws here; the same three targets are updated.
    ''' </summary>
    Private Sub MainTrackBar_Scroll(sender As System.Object, e As System.EventArgs) Handles MainTrackBar.Scroll
        Try
            CPlayer.cmplayer8.settings.volume = MainTrackBar.Value
            CPlayer.TrackBar8.Value = MainTrackBar.Value
            LabelOpacity.Text = MainTrackBar.Value & "%"

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Counterpart of RaiseVolume_Click without the height check: shows GroupUp8 with Timer64 and
    ''' songsearcherup8 with Timer88, after LowerVolume_MouseDown has already lowered the volume a
    ''' step.
    ''' </summary>
    Private Sub LowerVolume_Click(sender As System.Object, e As System.EventArgs) Handles LowerVolume.Click
        Try
            CPlayer.Groupdown8.Visible = False
            CPlayer.Timer64.Enabled = True
            CPlayer.GroupUp8.Visible = True
            CPlayer.songsearch8.Visible = False
            CPlayer.Timer88.Enabled = True
            CPlayer.songsearcherup8.Visible = True
        Catch
        End Try
    End Sub

    Private Sub MesgFont_Click(sender As System.Object, e As System.EventArgs) Handles MesgFont.Click
        Try
            Me.WindowState = FormWindowState.Minimized
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' The buttons swap before CPlayer.Player8 runs, so if Player8 throws, Pause stays shown and
    ''' cmplayer8 is not made visible.
    ''' </summary>
    Private Sub MainPlay_Click(sender As System.Object, e As System.EventArgs) Handles MainPlay.Click
        Try
            MainPause.Visible = True
            MainPlay.Visible = False
            CPlayer.Player8()
            CPlayer.cmplayer8.Visible = True
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' This window's buttons are reset outside the Try, so they change even when a CPlayer step
    ''' fails; a failure there skips the later steps, up to and including the URL change.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As System.Object, e As System.EventArgs) Handles MainStop.Click
        MainPause.Visible = False
        MainUnpause.Visible = False
        MainPlay.Visible = True
        Try
            CPlayer.playselec8.Visible = True
            CPlayer.Pause8.Visible = False
            CPlayer.Unpause8.Visible = False
            CPlayer.Timer14.Stop()
            CPlayer.Timer20.Stop()
            CPlayer.PicQuick8.BackgroundImage = My.Resources.photo
            CPlayer.ProgressBar8.Value = 0
            CPlayer.cmplayer8.URL = ""
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' This bar has no timer of its own; it only catches up when clicked, copying
    ''' CPlayer.ProgressBar8. A value outside its range throws, and the old value stays.
    ''' </summary>
    Private Sub ProgressBar1_Click(sender As System.Object, e As System.EventArgs) Handles ProgressBar1.Click
        Try
            ProgressBar1.Value = CPlayer.ProgressBar8.Value
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Fades out before closing: i runs 90, 80, ... 10, so opacity goes from 0.9 down to 0.1 in
    ''' nine steps of 50 ms, about 450 ms with the UI thread blocked.
    ''' </summary>
    Private Sub Player1_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            'hacer de este form translucido
            Dim i As Integer = 90
            Do
                Me.Opacity = i / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(50)
                i -= 10
            Loop Until i < 10

        Catch ex As Exception
        End Try


    End Sub
    ''' <summary>
    ''' The whole Load is one Try, so a failure in the fade or in any copy step skips every step
    ''' after it.
    ''' </summary>
    Private Sub Player1_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Try
            Dim i As Double = 0
            'hacer de este form translucido
            Do
                Me.Opacity = i
                Me.Refresh()
                System.Threading.Thread.Sleep(25)
                ' Adding 0.1 repeatedly to a Double lands just under 1.1 after eleven additions,
                ' so the loop sets twelve values from 0 to about 1.1, roughly 300 ms.
                i += 0.1
            Loop Until i > 1.1

            'si el reproductor esta reproducinedo o en pause o ha sido pausado encender las luces de ANALISIS directo
            If CPlayer.playselec8.Visible = True Then
                MainPlay.Visible = True
            Else
                MainPlay.Visible = False
            End If
            If CPlayer.Pause8.Visible = True Then
                MainPause.Visible = True
            Else
                MainPause.Visible = False
            End If
            If CPlayer.Unpause8.Visible = True Then
                MainUnpause.Visible = True
            Else
                MainUnpause.Visible = False
            End If
            ' When RepeatCB8 is unchecked only MainRepeat is shown; MainUnRepeater keeps whatever
            ' visibility it already had.
            If CPlayer.RepeatCB8.CheckState = CheckState.Checked Then
                MainRepeat.Visible = False
                MainUnRepeater.Visible = True
            Else
                MainRepeat.Visible = True
            End If


            ' Taken from CPlayer's bar rather than from cmplayer8 itself; if TrackBar8 holds a
            ' value outside MainTrackBar's range this throws and the label keeps its old text.
            MainTrackBar.Value = CPlayer.TrackBar8.Value
            LabelOpacity.Text = MainTrackBar.Value & "%"
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ProgressBar1_GotFocus(sender As System.Object, e As System.EventArgs) Handles ProgressBar1.GotFocus
        Try
            ProgressBar1.Value = CPlayer.ProgressBar1.Value
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PictureBox3_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox3.Click
        Try
            ' At the first song the index stays, and that song plays again.
            If CPlayer.ChordsDJList8.SelectedIndex > 0 Then CPlayer.ChordsDJList8.SelectedIndex = CPlayer.ChordsDJList8.SelectedIndex - 1
            CPlayer.cmplayer8.settings.volume = CPlayer.TrackBar8.Value
            CPlayer.cmplayer8.URL = CPlayer.ChordsDJList8.SelectedItem
            CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList8.SelectedItem
            ' The index shown is 1-based: moving from index 4 to 3 shows "4".
            CPlayer.indexingNum1.Text = CInt(CPlayer.ChordsDJList8.SelectedIndex() + 1)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Next song. With a single item nothing happens. At the last item the +1 is out of range and
    ''' the setter throws, so the inner Catch leaves everything unchanged rather than wrapping to
    ''' the start.
    ''' </summary>
    Private Sub PictureBox4_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox4.Click
        Try
            If CPlayer.ChordsDJList8.Items.Count > 1 Then
                Try
                    CPlayer.ChordsDJList8.SelectedIndex = CPlayer.ChordsDJList8.SelectedIndex + 1
                    CPlayer.cmplayer8.settings.volume = CPlayer.TrackBar8.Value
                    CPlayer.cmplayer8.URL = CPlayer.ChordsDJList8.SelectedItem
                    CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList8.SelectedItem
                    ' For example, with five items at index 2 the selection moves to 3 and
                    ' indexingNum1 shows "4".
                    CPlayer.indexingNum1.Text = CInt(CPlayer.ChordsDJList8.SelectedIndex() + 1)
                Catch
                End Try
            Else
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' This window's buttons swap even when playback is stopped; only a non-stopped player is
    ''' actually paused and gets CPlayer's Unpause8 shown.
    ''' </summary>
    Private Sub MainPause_Click(sender As System.Object, e As System.EventArgs) Handles MainPause.Click
        Try
            MainUnpause.Visible = True
            MainPause.Visible = False
            If CPlayer.cmplayer8.playState = WMPLib.WMPPlayState.wmppsStopped Then
            Else
                CPlayer.Unpause8.Visible = True
                CPlayer.cmplayer8.Ctlcontrols.pause()
            End If
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Resumes through Ctlcontrols.play and restores CPlayer's Pause8/Unpause8 pair to the playing
    ''' state.
    ''' </summary>
    Private Sub MainUnpause_Click(sender As System.Object, e As System.EventArgs) Handles MainUnpause.Click
        Try
            MainPause.Visible = True
            MainUnpause.Visible = False
            CPlayer.cmplayer8.Ctlcontrols.play()
            CPlayer.Unpause8.Visible = False
            CPlayer.Pause8.Visible = True
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' RepeatCB8 is the only place the repeat setting is kept; this button pair just mirrors its
    ''' check state.
    ''' </summary>
    Private Sub MainRepeat_Click(sender As System.Object, e As System.EventArgs) Handles MainRepeat.Click
        Try
            MainRepeat.Visible = False
            MainUnRepeater.Visible = True
            CPlayer.RepeatCB8.CheckState = CheckState.Checked
        Catch ex As Exception

        End Try
    End Sub
    Private Sub MainUnRepeater_Click(sender As System.Object, e As System.EventArgs) Handles MainUnRepeater.Click
        Try
            MainRepeat.Visible = True
            MainUnRepeater.Visible = False
            CPlayer.RepeatCB8.CheckState = CheckState.Unchecked
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Drag with the left button. With mPrevPos at (10,10) and the cursor at (15,12), diff is
    ''' (5,2), so the form moves 5 right and 2 down. mPrevPos then becomes (15,12) minus (5,2), back
    ''' to (10,10), so the grab point stays fixed while the form follows the cursor.
    ''' </summary>
    Private Sub Player1_MouseMove(sender As Object, e As MouseEventArgs) Handles MyBase.MouseMove
        Try
            Dim diff As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += diff
                mPrevPos = e.Location - diff
            Else
                ' Without the button pressed the anchor simply tracks the cursor, so a drag starts
                ' from wherever the press happens.
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Close raises FormClosing, so the fade-out runs before the window goes away.
    ''' </summary>
    Private Sub MesgColor_Click(sender As System.Object, e As System.EventArgs) Handles MesgColor.Click
        Try
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub LowerVolume_MouseHover(sender As System.Object, e As System.EventArgs) Handles LowerVolume.MouseHover
        Try
            LabelOpacity.Visible = True
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
    Private Sub LowerVolume_MouseLeave(sender As System.Object, e As System.EventArgs) Handles LowerVolume.MouseLeave
        Try
            LabelOpacity.Visible = False
        Catch ex As Exception
            Exit Sub
        End Try

    End Sub
    ''' <summary>
    ''' Adds chosen files to ChordsDJList8. TransitionList is cleared first, so it only ever holds
    ''' the latest batch.
    ''' </summary>
    Private Sub MainAddSel_Click(sender As System.Object, e As System.EventArgs) Handles MainAddSel.Click
        Try
            CPlayer.TransitionList.Items.Clear()
            If CPlayer.ChordsDJList8.Items.Count = 0 Then
                Try
                    ' Reset on cancel restores the dialog's defaults, Multiselect included, which
                    ' is why it is set again before every ShowDialog.
                    OpenFileDialog1.Multiselect = True
                    If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                        Call OpenFileDialog1.Reset()
                        Exit Sub
                    End If
                    Dim Song As String
                    For Each Song In OpenFileDialog1.FileNames
                        CPlayer.ChordsDJList8.Items.Add(Song)
                    Next
                    ' First load: the to-play and total counters equal the list size, and the
                    ' played count and FadesInTime8 start at 0.
                    CPlayer.trackPlayer8Notplay.Text = CInt(CPlayer.ChordsDJList8.Items.Count)
                    CPlayer.trackPlayer8.Text = CInt(CPlayer.ChordsDJList8.Items.Count)
                    CPlayer.trackPlayer8Played.Text = CInt(0)
                    CPlayer.FadesInTime8.Text = 0
                    CPlayer.TCount8.Text = CInt(CPlayer.ChordsDJList8.Items.Count)
                    ' VB converts "-1" for the comparison; the first item is selected only when
                    ' nothing is selected yet.
                    If CPlayer.ChordsDJList8.SelectedIndex = "-1" Then
                        CPlayer.ChordsDJList8.SelectedIndex = "0"
                    End If
                Catch ex As Exception
                End Try
            Else
                CPlayer.TransitionList.Items.Clear()
                Try
                    OpenFileDialog1.Multiselect = True
                    If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                        Call OpenFileDialog1.Reset()
                        Exit Sub
                    End If
                    Dim Song As String
                    For Each Song In OpenFileDialog1.FileNames
                        CPlayer.ChordsDJList8.Items.Add(Song)
                        CPlayer.TransitionList.Items.Add(Song)
                    Next
                    CPlayer.TCount8.Text = CInt(CPlayer.ChordsDJList8.Items.Count)
                    If CPlayer.ChordsDJList8.SelectedIndex = "-1" Then
                        CPlayer.ChordsDJList8.SelectedIndex = "0"
                    End If
                    ' Because TransitionList holds only this batch, its count is exactly the
                    ' number just added: 4 songs plus 3 gives 7. Non-numeric counter text makes
                    ' CDbl throw after the songs are already in the list.
                    CPlayer.trackPlayer8Notplay.Text = CDbl(CPlayer.trackPlayer8Notplay.Text) + CPlayer.TransitionList.Items.Count
                    CPlayer.trackPlayer8.Text = CDbl(CPlayer.trackPlayer8.Text) + CPlayer.TransitionList.Items.Count
                Catch ex As Exception
                End Try
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' This handler only starts CPlayer.Timer32; nothing in this class stops it.
    ''' </summary>
    Private Sub LowerVolumeTimer_Click(sender As System.Object, e As System.EventArgs) Handles LowerVolumeTimer.Click
        Try
            CPlayer.Timer32.Start()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' This handler only starts CPlayer.Timer40; nothing in this class stops it.
    ''' </summary>
    Private Sub RaiseVolumeTimer_Click(sender As System.Object, e As System.EventArgs) Handles RaiseVolumeTimer.Click
        Try
            CPlayer.Timer40.Start()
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

    ''' <summary>
    ''' Same drag logic, but e is relative to StopCollagebtn, and mPrevPos is shared with the form's
    ''' handler, so the anchor is re-based to the button's coordinates on its first move without a
    ''' button pressed.
    ''' </summary>
    Private Sub StopCollagebtn_MouseMove(sender As Object, e As MouseEventArgs) Handles StopCollagebtn.MouseMove
        Try
            Dim diff As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += diff
                mPrevPos = e.Location - diff
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub
End Class
