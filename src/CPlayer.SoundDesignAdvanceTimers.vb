' Runs a chain of playlist decks, each with a list box, a media player, a volume track bar, a
' polling timer (Timer112 to Timer117) and a progress timer (Timer120 to Timer125). When a deck's
' player reports Stopped, the polling timer loads the next track: the same item under repeat, a
' random item under the shared random mode, or the following item otherwise. Running past the end
' of a list throws, and the Catch path then replays, hands playback to the next deck when the
' shared AutoDJ box is checked, or stops. Timer119 and the Enter-key handlers serve the
' PLAYLISTCOLOR player.
Option Compare Text

Imports WMPLib
Imports System.Data.OleDb
Imports Microsoft.Win32
Imports System.IO.File
Imports PELNELIA.SQLModule
Imports PELNELIA.SQLMODULERECORDING
Imports PELNELIA.BJOIN


Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Polling handler for deck 3 (CreateListBox3, CreatePic11). It does nothing while the player
    ''' is playing or paused, so it can tick freely. Each tick that finds the player stopped chooses
    ''' and loads one track. Timer120 then follows that track's progress.
    ''' </summary>
    Public Sub Timer112_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer112.Tick
        Try
            Dim inc2 As Integer
            ' Read before the selection is changed. When nothing is selected it is -1, so the
            ' sequential step below starts at item 0.
            inc2 = CreateListBox3.SelectedIndex


            If CreatePic11.AxWindowsMediaPlayer1.playState = WMPLib.WMPPlayState.wmppsStopped Then
                Dim szQty2 As Integer
                szQty2 = CreateListBox3.Items.Count
                ' The item count goes into SelQty3 on every stopped tick, and the random branch
                ' reads it back as its upper bound. Keep this assignment ahead of that branch.
                SelQty3.Text = szQty2
                MutePlayer3.CheckState = CheckState.Unchecked

                ' Repeat is tested first, so it wins over random mode. The selection is left where
                ' it is, and the current item is loaded again.
                If RecSoundRepeat3.Checked = True Then
                    CreatePic11.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar3.Value
                    CreatePic11.AxWindowsMediaPlayer1.URL = CreateListBox3.SelectedItem
                    SelQty3.Text = CreateListBox3.Items.Count
                    ' Timer120 copies this player's duration and position into ProgressBar18.
                    Timer120.Start()

                ElseIf PlayInRndmMode.CheckState = CheckState.Checked Then
                    Dim r2 As Integer
                    ' The seed comes from a new Guid's hash code rather than the clock, so Random
                    ' objects created close together do not produce the same sequence.
                    Dim rnd2 As New Random(Guid.NewGuid().GetHashCode())
                    ' Next excludes its upper bound. With 5 items, SelQty3 is "5" and r falls in 0
                    ' to 4. With 0 items, Next(0, 0) returns 0, and selecting index 0 in an empty
                    ' list throws, which sends control to the Catch block.
                    r2 = rnd2.Next(0, CInt(SelQty3.Text))
                    CreateListBox3.SelectedIndex = r2
                    CreatePic11.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar3.Value
                    CreatePic11.AxWindowsMediaPlayer1.URL = CreateListBox3.SelectedItem
                    Timer120.Start()

                Else
                    ' Moves on by one item. With 5 items and index 4 selected, setting index 5
                    ' throws ArgumentOutOfRangeException. That exception is how the end of the
                    ' list reaches the Catch block.
                    CreateListBox3.SelectedIndex = inc2 + 1
                    CreatePic11.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar3.Value
                    CreatePic11.AxWindowsMediaPlayer1.URL = CreateListBox3.SelectedItem
                    Timer120.Start()

                End If

            End If

        Catch
            ' Reached mainly at the end of the list. Under repeat, the current selection is
            ' reloaded and both timers keep running.
            If RecSoundRepeat3.Checked = True Then
                CreatePic11.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar3.Value
                CreatePic11.AxWindowsMediaPlayer1.URL = CreateListBox3.SelectedItem
                SelQty3.Text = CreateListBox3.Items.Count
                Timer120.Start()

            ElseIf CreateAutoDJ.CheckState = CheckState.Checked Then
                ' With AutoDJ checked, deck 3 stops both of its timers and hands over to deck 4.
                ' Deck 4 gets its current selection and volume, and Timer113 and Timer121 start
                ' for it.
                Timer112.Stop()
                Timer120.Stop()
                ' SelQty4 is filled only by Timer113. In Visual Basic an empty string equals
                ' Nothing, so a blank label skips the handoff and leaves both decks idle.
                If SelQty4.Text = Nothing Then Exit Sub
                CreatePic12.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar4.Value
                CreatePic12.AxWindowsMediaPlayer1.URL = CreateListBox4.SelectedItem
                Timer113.Start()
                Timer121.Start()

            Else
                ' With neither repeat nor AutoDJ, playback ends at the last item. Both deck 3
                ' timers stay stopped until something starts them again.
                Timer112.Stop()
                Timer120.Stop()

            End If
        End Try
    End Sub

    ''' <summary>
    ''' Same logic as Timer112_Tick, applied to deck 4 (CreateListBox4, CreatePic12, Timer121 and
    ''' ProgressBar19). With AutoDJ checked, its Catch path hands playback to deck 5.
    ''' </summary>
    Public Sub Timer113_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer113.Tick
        Try
            Dim inc As Integer
            inc = CreateListBox4.SelectedIndex


            If CreatePic12.AxWindowsMediaPlayer1.playState = WMPLib.WMPPlayState.wmppsStopped Then
                Dim szQty As Integer
                szQty = CreateListBox4.Items.Count
                SelQty4.Text = szQty
                MutePlayer4.CheckState = CheckState.Unchecked

                If RecSoundRepeat4.Checked = True Then
                    CreatePic12.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar4.Value
                    CreatePic12.AxWindowsMediaPlayer1.URL = CreateListBox4.SelectedItem
                    SelQty4.Text = CreateListBox4.Items.Count
                    Timer121.Start()

                ElseIf PlayInRndmMode.CheckState = CheckState.Checked Then
                    Dim r As Integer
                    Dim rnd As New Random(Guid.NewGuid().GetHashCode())
                    ' The bound is the count just written to SelQty4. For 3 items, r is 0, 1 or 2.
                    r = rnd.Next(0, CInt(SelQty4.Text))
                    CreateListBox4.SelectedIndex = r
                    CreatePic12.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar4.Value
                    CreatePic12.AxWindowsMediaPlayer1.URL = CreateListBox4.SelectedItem
                    Timer121.Start()

                Else
                    ' Stepping past the last index throws, and the Catch block takes over.
                    CreateListBox4.SelectedIndex = inc + 1
                    CreatePic12.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar4.Value
                    CreatePic12.AxWindowsMediaPlayer1.URL = CreateListBox4.SelectedItem
                    Timer121.Start()

                End If

            End If

        Catch
            If RecSoundRepeat4.Checked = True Then
                CreatePic12.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar4.Value
                CreatePic12.AxWindowsMediaPlayer1.URL = CreateListBox4.SelectedItem
                SelQty4.Text = CreateListBox4.Items.Count
                Timer121.Start()

            ElseIf CreateAutoDJ.CheckState = CheckState.Checked Then
                Timer113.Stop()
                Timer121.Stop()
                ' The handoff needs a non-empty SelQty5, which only Timer114 fills.
                If SelQty5.Text = Nothing Then Exit Sub
                CreatePic13.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar5.Value
                CreatePic13.AxWindowsMediaPlayer1.URL = CreateListBox5.SelectedItem
                Timer114.Start()
                Timer122.Start()

            Else
                Timer113.Stop()
                Timer121.Stop()

            End If
        End Try
    End Sub

    ''' <summary>
    ''' Polling handler for deck 5 (CreateListBox5, CreatePic13, Timer122 and ProgressBar20). Its
    ''' AutoDJ path continues to deck 6.
    ''' </summary>
    Public Sub Timer114_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer114.Tick
        Try
            Dim inc As Integer
            inc = CreateListBox5.SelectedIndex


            If CreatePic13.AxWindowsMediaPlayer1.playState = WMPLib.WMPPlayState.wmppsStopped Then
                Dim szQty As Integer
                szQty = CreateListBox5.Items.Count
                SelQty5.Text = szQty
                MutePlayer5.CheckState = CheckState.Unchecked

                If RecSoundRepeat5.Checked = True Then
                    CreatePic13.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar5.Value
                    CreatePic13.AxWindowsMediaPlayer1.URL = CreateListBox5.SelectedItem
                    SelQty5.Text = CreateListBox5.Items.Count
                    Timer122.Start()

                ElseIf PlayInRndmMode.CheckState = CheckState.Checked Then
                    Dim r As Integer
                    Dim rnd As New Random(Guid.NewGuid().GetHashCode())
                    ' The bound comes from SelQty5, set from the item count a few lines above.
                    r = rnd.Next(0, CInt(SelQty5.Text))
                    CreateListBox5.SelectedIndex = r
                    CreatePic13.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar5.Value
                    CreatePic13.AxWindowsMediaPlayer1.URL = CreateListBox5.SelectedItem
                    Timer122.Start()

                Else
                    ' Selecting the index after the last item throws, which ends this list's
                    ' sequential run.
                    CreateListBox5.SelectedIndex = inc + 1
                    CreatePic13.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar5.Value
                    CreatePic13.AxWindowsMediaPlayer1.URL = CreateListBox5.SelectedItem
                    Timer122.Start()

                End If

            End If

        Catch
            If RecSoundRepeat5.Checked = True Then
                CreatePic13.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar5.Value
                CreatePic13.AxWindowsMediaPlayer1.URL = CreateListBox5.SelectedItem
                SelQty5.Text = CreateListBox5.Items.Count
                Timer122.Start()

            ElseIf CreateAutoDJ.CheckState = CheckState.Checked Then
                Timer114.Stop()
                Timer122.Stop()
                ' A blank SelQty6 counts as Nothing, so deck 6 is not started.
                If SelQty6.Text = Nothing Then Exit Sub
                CreatePic14.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar6.Value
                CreatePic14.AxWindowsMediaPlayer1.URL = CreateListBox6.SelectedItem
                Timer115.Start()
                Timer123.Start()

            Else
                Timer114.Stop()
                Timer122.Stop()

            End If
        End Try
    End Sub

    ''' <summary>
    ''' Polling handler for deck 6 (CreateListBox6, CreatePic14, Timer123 and ProgressBar21). Its
    ''' AutoDJ path continues to deck 7.
    ''' </summary>
    Public Sub Timer115_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer115.Tick
        Try
            Dim inc As Integer
            inc = CreateListBox6.SelectedIndex


            If CreatePic14.AxWindowsMediaPlayer1.playState = WMPLib.WMPPlayState.wmppsStopped Then
                Dim szQty As Integer
                szQty = CreateListBox6.Items.Count
                SelQty6.Text = szQty
                MutePlayer6.CheckState = CheckState.Unchecked

                If RecSoundRepeat6.Checked = True Then
                    CreatePic14.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar6.Value
                    CreatePic14.AxWindowsMediaPlayer1.URL = CreateListBox6.SelectedItem
                    SelQty6.Text = CreateListBox6.Items.Count
                    Timer123.Start()

                ElseIf PlayInRndmMode.CheckState = CheckState.Checked Then
                    Dim r As Integer
                    Dim rnd As New Random(Guid.NewGuid().GetHashCode())
                    ' Random pick within deck 6's current item count.
                    r = rnd.Next(0, CInt(SelQty6.Text))
                    CreateListBox6.SelectedIndex = r
                    CreatePic14.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar6.Value
                    CreatePic14.AxWindowsMediaPlayer1.URL = CreateListBox6.SelectedItem
                    Timer123.Start()

                Else
                    CreateListBox6.SelectedIndex = inc + 1
                    CreatePic14.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar6.Value
                    CreatePic14.AxWindowsMediaPlayer1.URL = CreateListBox6.SelectedItem
                    Timer123.Start()

                End If

            End If

        Catch
            If RecSoundRepeat6.Checked = True Then
                CreatePic14.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar6.Value
                CreatePic14.AxWindowsMediaPlayer1.URL = CreateListBox6.SelectedItem
                SelQty6.Text = CreateListBox6.Items.Count
                Timer123.Start()

            ElseIf CreateAutoDJ.CheckState = CheckState.Checked Then
                Timer115.Stop()
                Timer123.Stop()
                ' Deck 7 is started only if SelQty7 has text.
                If SelQty7.Text = Nothing Then Exit Sub
                CreatePic15.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar7.Value
                CreatePic15.AxWindowsMediaPlayer1.URL = CreateListBox7.SelectedItem
                Timer116.Start()
                Timer124.Start()

            Else
                Timer115.Stop()
                Timer123.Stop()

            End If
        End Try
    End Sub

    ''' <summary>
    ''' Polling handler for deck 7 (CreateListBox7, CreatePic15, Timer124 and ProgressBar22). Its
    ''' AutoDJ path hands off to deck 8, whose player is CreatePic16.cmplayer1 instead of
    ''' AxWindowsMediaPlayer1.
    ''' </summary>
    Public Sub Timer116_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer116.Tick
        Try
            Dim inc As Integer
            inc = CreateListBox7.SelectedIndex


            If CreatePic15.AxWindowsMediaPlayer1.playState = WMPLib.WMPPlayState.wmppsStopped Then
                Dim szQty As Integer
                szQty = CreateListBox7.Items.Count
                SelQty7.Text = szQty
                MutePlayer7.CheckState = CheckState.Unchecked

                If RecSoundRepeat7.Checked = True Then
                    CreatePic15.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar7.Value
                    CreatePic15.AxWindowsMediaPlayer1.URL = CreateListBox7.SelectedItem
                    SelQty7.Text = CreateListBox7.Items.Count
                    Timer124.Start()

                ElseIf PlayInRndmMode.CheckState = CheckState.Checked Then
                    Dim r As Integer
                    Dim rnd As New Random(Guid.NewGuid().GetHashCode())
                    r = rnd.Next(0, CInt(SelQty7.Text))
                    CreateListBox7.SelectedIndex = r
                    CreatePic15.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar7.Value
                    CreatePic15.AxWindowsMediaPlayer1.URL = CreateListBox7.SelectedItem
                    Timer124.Start()

                Else
                    CreateListBox7.SelectedIndex = inc + 1
                    CreatePic15.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar7.Value
                    CreatePic15.AxWindowsMediaPlayer1.URL = CreateListBox7.SelectedItem
                    Timer124.Start()

                End If

            End If

        Catch
            If RecSoundRepeat7.Checked = True Then
                CreatePic15.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar7.Value
                CreatePic15.AxWindowsMediaPlayer1.URL = CreateListBox7.SelectedItem
                SelQty7.Text = CreateListBox7.Items.Count
                Timer124.Start()

            ElseIf CreateAutoDJ.CheckState = CheckState.Checked Then
                Timer116.Stop()
                Timer124.Stop()
                If SelQty8.Text = Nothing Then Exit Sub
                ' Deck 8's player is reached through cmplayer1, and Timer125 follows its progress.
                CreatePic16.cmplayer1.settings.volume = SoundMediaTrackBar8.Value
                CreatePic16.cmplayer1.URL = CreateListBox8.SelectedItem
                Timer117.Start()
                Timer125.Start()

            Else
                Timer116.Stop()
                Timer124.Stop()

            End If
        End Try
    End Sub

    ''' <summary>
    ''' Polling handler for deck 8, the last deck in the chain, using CreatePic16.cmplayer1 with
    ''' Timer125 and ProgressBar23.
    ''' </summary>
    Public Sub Timer117_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer117.Tick
        Try
            Dim inc As Integer
            inc = CreateListBox8.SelectedIndex


            If CreatePic16.cmplayer1.playState = WMPLib.WMPPlayState.wmppsStopped Then
                Dim szQty As Integer
                szQty = CreateListBox8.Items.Count
                SelQty8.Text = szQty
                MutePlayer8.CheckState = CheckState.Unchecked

                If RecSoundRepeat8.Checked = True Then
                    CreatePic16.cmplayer1.settings.volume = SoundMediaTrackBar8.Value
                    CreatePic16.cmplayer1.URL = CreateListBox8.SelectedItem
                    SelQty8.Text = CreateListBox8.Items.Count
                    Timer125.Start()

                ElseIf PlayInRndmMode.CheckState = CheckState.Checked Then
                    Dim r As Integer
                    Dim rnd As New Random(Guid.NewGuid().GetHashCode())
                    ' Random pick within deck 8's current item count.
                    r = rnd.Next(0, CInt(SelQty8.Text))
                    CreateListBox8.SelectedIndex = r
                    CreatePic16.cmplayer1.settings.volume = SoundMediaTrackBar8.Value
                    CreatePic16.cmplayer1.URL = CreateListBox8.SelectedItem
                    Timer125.Start()

                Else
                    ' Reaching the end of deck 8's list throws, and the Catch block handles it.
                    CreateListBox8.SelectedIndex = inc + 1
                    CreatePic16.cmplayer1.settings.volume = SoundMediaTrackBar8.Value
                    CreatePic16.cmplayer1.URL = CreateListBox8.SelectedItem
                    Timer125.Start()

                End If

            End If

        Catch
            If RecSoundRepeat8.Checked = True Then
                CreatePic16.cmplayer1.settings.volume = SoundMediaTrackBar8.Value
                CreatePic16.cmplayer1.URL = CreateListBox8.SelectedItem
                SelQty8.Text = CreateListBox8.Items.Count
                Timer125.Start()

            ElseIf CreateAutoDJ.CheckState = CheckState.Checked Then
                ' In this last deck, the AutoDJ branch only stops deck 8's timers. The SelQty1
                ' test leads to the end of the handler either way, so no deck is started from
                ' here.
                Timer117.Stop()
                Timer125.Stop()
                If SelQty1.Text = Nothing Then Exit Sub

            Else
                Timer117.Stop()
                Timer125.Stop()

            End If
        End Try
    End Sub

    ''' <summary>
    ''' Progress handler for the PLAYLISTCOLOR player, shown in ProgressBar17. It reads duration and
    ''' position on each tick, and the empty Catch ignores any failure.
    ''' </summary>
    Public Sub Timer119_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer119.Tick
        Try
            Dim duration19 As Integer
            Dim position19 As Integer

            ' Increment runs before the player is read and stops at Maximum. If a later read
            ' fails, for example when no media is loaded, the bar still moves one step on that
            ' tick.
            ProgressBar17.Increment(1)
            duration19 = PLAYLISTCOLOR.AxWindowsMediaPlayer1.currentMedia.duration
            position19 = PLAYLISTCOLOR.AxWindowsMediaPlayer1.Ctlcontrols.currentPosition

            ' The duration in seconds is a Double and is rounded to an Integer. For example, 183.6
            ' becomes a Maximum of 184.
            ProgressBar17.Maximum = PLAYLISTCOLOR.AxWindowsMediaPlayer1.currentMedia.duration
            ' A position of 42.3 seconds gives a Value of 42. A value outside 0 to Maximum throws,
            ' the Catch ignores it, and the bar keeps what it had.
            ProgressBar17.Value = PLAYLISTCOLOR.AxWindowsMediaPlayer1.Ctlcontrols.currentPosition
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Progress handler for deck 3: it shows CreatePic11's position in ProgressBar18, using the
    ''' same rounding and failure handling as Timer119_Tick.
    ''' </summary>
    Public Sub Timer120_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer120.Tick
        Try
            Dim duration20 As Integer
            Dim position20 As Integer

            ProgressBar18.Increment(1)
            duration20 = CreatePic11.AxWindowsMediaPlayer1.currentMedia.duration
            position20 = CreatePic11.AxWindowsMediaPlayer1.Ctlcontrols.currentPosition

            ProgressBar18.Maximum = CreatePic11.AxWindowsMediaPlayer1.currentMedia.duration
            ProgressBar18.Value = CreatePic11.AxWindowsMediaPlayer1.Ctlcontrols.currentPosition
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Progress handler for deck 4: CreatePic12 shown in ProgressBar19. A stopped player with no
    ''' media throws on currentMedia, and the Catch ignores it.
    ''' </summary>
    Public Sub Timer121_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer121.Tick
        Try
            Dim duration21 As Integer
            Dim position21 As Integer

            ProgressBar19.Increment(1)
            duration21 = CreatePic12.AxWindowsMediaPlayer1.currentMedia.duration
            position21 = CreatePic12.AxWindowsMediaPlayer1.Ctlcontrols.currentPosition

            ProgressBar19.Maximum = CreatePic12.AxWindowsMediaPlayer1.currentMedia.duration
            ProgressBar19.Value = CreatePic12.AxWindowsMediaPlayer1.Ctlcontrols.currentPosition
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Progress handler for deck 5: CreatePic13 shown in ProgressBar20.
    ''' </summary>
    Public Sub Timer122_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer122.Tick
        Try
            Dim duration22 As Integer
            Dim position22 As Integer

            ProgressBar20.Increment(1)
            duration22 = CreatePic13.AxWindowsMediaPlayer1.currentMedia.duration
            position22 = CreatePic13.AxWindowsMediaPlayer1.Ctlcontrols.currentPosition

            ProgressBar20.Maximum = CreatePic13.AxWindowsMediaPlayer1.currentMedia.duration
            ProgressBar20.Value = CreatePic13.AxWindowsMediaPlayer1.Ctlcontrols.currentPosition
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Progress handler for deck 6: CreatePic14 shown in ProgressBar21.
    ''' </summary>
    Public Sub Timer123_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer123.Tick
        Try
            Dim duration23 As Integer
            Dim position23 As Integer

            ProgressBar21.Increment(1)
            duration23 = CreatePic14.AxWindowsMediaPlayer1.currentMedia.duration
            position23 = CreatePic14.AxWindowsMediaPlayer1.Ctlcontrols.currentPosition

            ProgressBar21.Maximum = CreatePic14.AxWindowsMediaPlayer1.currentMedia.duration
            ProgressBar21.Value = CreatePic14.AxWindowsMediaPlayer1.Ctlcontrols.currentPosition
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Progress handler for deck 7: CreatePic15 shown in ProgressBar22.
    ''' </summary>
    Public Sub Timer124_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer124.Tick
        Try
            Dim duration24 As Integer
            Dim position24 As Integer

            ProgressBar22.Increment(1)
            duration24 = CreatePic15.AxWindowsMediaPlayer1.currentMedia.duration
            position24 = CreatePic15.AxWindowsMediaPlayer1.Ctlcontrols.currentPosition

            ProgressBar22.Maximum = CreatePic15.AxWindowsMediaPlayer1.currentMedia.duration
            ProgressBar22.Value = CreatePic15.AxWindowsMediaPlayer1.Ctlcontrols.currentPosition
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Progress handler for deck 8: CreatePic16.cmplayer1 shown in ProgressBar23.
    ''' </summary>
    Public Sub Timer125_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer125.Tick
        Try
            Dim duration25 As Integer
            Dim position25 As Integer

            ProgressBar23.Increment(1)
            duration25 = CreatePic16.cmplayer1.currentMedia.duration
            position25 = CreatePic16.cmplayer1.Ctlcontrols.currentPosition

            ProgressBar23.Maximum = CreatePic16.cmplayer1.currentMedia.duration
            ProgressBar23.Value = CreatePic16.cmplayer1.Ctlcontrols.currentPosition
        Catch
        End Try
    End Sub

    Public Sub CreateListBox1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CreateListBox1.KeyPress
        Try
            ' Asc returns 13 for the Enter key's carriage return, which equals the value of
            ' Keys.Enter. Other keys are ignored.
            If Asc(e.KeyChar) = Keys.Enter Then
                If SelQty1.Text = Nothing Then Exit Sub
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Pressing Enter in CreateListBox2 plays its selected item in the PLAYLISTCOLOR player at the
    ''' volume set by SoundMediaTrackBar2.
    ''' </summary>
    Public Sub CreateListBox2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CreateListBox2.KeyPress
        Try
            If Asc(e.KeyChar) = Keys.Enter Then
                ' A blank SelQty2 counts as Nothing, so nothing is loaded.
                If SelQty2.Text = Nothing Then Exit Sub
                PLAYLISTCOLOR.AxWindowsMediaPlayer1.settings.volume = SoundMediaTrackBar2.Value
                PLAYLISTCOLOR.AxWindowsMediaPlayer1.URL = CreateListBox2.SelectedItem
                Timer111.Start()
                ' Timer119 shows this player's progress in ProgressBar17.
                Timer119.Start()
            End If

        Catch
        End Try
    End Sub

End Class
