' Fades the volume of embedded players down to silence, and hands playback from the seventh player
' to the next one near the end of a song. Timers 26 to 31 each lower one TrackBar in steps of 5
' and copy the value to the matching cmplayer's volume and, when it is visible, to the matching
' Player form. The Click handlers only start those timers, and each timer stops itself at zero.
' Timer19 polls cmplayer7's position and, once the remaining time falls under a threshold, starts
' player6 or player8. Option Compare Text makes string comparisons such as "Active" and ""
' case-insensitive.
Option Compare Text
Partial Public Class CPlayer
    Inherits System.Windows.Forms.Form

    Public Sub Timer26_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer26.Tick
        Try
            ' The interval is reset on every tick and the same value is reused as the step size,
            ' so each tick lowers the volume by 5; from 100 the fade takes 20 ticks.
            Me.Timer26.Interval = 5
            ' Math.Max keeps the value from going below 0, so a TrackBar with minimum 0 is never
            ' given a negative value; from 3, 3 - 5 = -2 becomes 0.
            Me.TrackBar2.Value = Math.Max(0, Me.TrackBar2.Value - Me.Timer26.Interval)
            cmplayer2.settings.volume = TrackBar2.Value
            If My.Forms.Player2.Visible = True Then
                My.Forms.Player2.MainTrackBar.Value = Me.TrackBar2.Value
                ' The label shows the slider value minus one; a value of 40 shows "39%".
                My.Forms.Player2.LabelOpacity.Text = (My.Forms.Player2.MainTrackBar.Value - 1) & "%"
            End If
            ' The fade ends only here, so an exception earlier in the tick skips the Stop call and
            ' leaves the timer running.
            If Me.TrackBar2.Value <= 0 Then
                Me.Timer26.Stop()
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same 5-step fade as Timer26_Tick, applied to TrackBar3, cmplayer3 and Player3.
    ''' </summary>
    Public Sub Timer27_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer27.Tick
        Try
            Me.Timer27.Interval = 5
            Me.TrackBar3.Value = Math.Max(0, Me.TrackBar3.Value - Me.Timer27.Interval)
            cmplayer3.settings.volume = TrackBar3.Value
            If My.Forms.Player3.Visible = True Then
                My.Forms.Player3.MainTrackBar.Value = Me.TrackBar3.Value
                My.Forms.Player3.LabelOpacity.Text = (My.Forms.Player3.MainTrackBar.Value - 1) & "%"
            End If
            If Me.TrackBar3.Value <= 0 Then
                Me.Timer27.Stop()
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same 5-step fade, applied to TrackBar4, cmplayer4 and Player4.
    ''' </summary>
    Public Sub Timer28_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer28.Tick
        Try
            Me.Timer28.Interval = 5
            Me.TrackBar4.Value = Math.Max(0, Me.TrackBar4.Value - Me.Timer28.Interval)
            cmplayer4.settings.volume = TrackBar4.Value
            If My.Forms.Player4.Visible = True Then
                My.Forms.Player4.MainTrackBar.Value = Me.TrackBar4.Value
                My.Forms.Player4.LabelOpacity.Text = (My.Forms.Player4.MainTrackBar.Value - 1) & "%"
            End If
            If Me.TrackBar4.Value <= 0 Then
                Me.Timer28.Stop()
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same 5-step fade, applied to TrackBar5, cmplayer5 and Player5.
    ''' </summary>
    Public Sub Timer29_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer29.Tick
        Try
            Me.Timer29.Interval = 5
            Me.TrackBar5.Value = Math.Max(0, Me.TrackBar5.Value - Me.Timer29.Interval)
            cmplayer5.settings.volume = TrackBar5.Value
            If My.Forms.Player5.Visible = True Then
                My.Forms.Player5.MainTrackBar.Value = Me.TrackBar5.Value
                My.Forms.Player5.LabelOpacity.Text = (My.Forms.Player5.MainTrackBar.Value - 1) & "%"
            End If
            If Me.TrackBar5.Value <= 0 Then
                Me.Timer29.Stop()
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same 5-step fade, applied to TrackBar6, cmplayer6 and Player6.
    ''' </summary>
    Public Sub Timer30_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer30.Tick
        Try
            Me.Timer30.Interval = 5
            Me.TrackBar6.Value = Math.Max(0, Me.TrackBar6.Value - Me.Timer30.Interval)
            cmplayer6.settings.volume = TrackBar6.Value
            If My.Forms.Player6.Visible = True Then
                My.Forms.Player6.MainTrackBar.Value = Me.TrackBar6.Value
                My.Forms.Player6.LabelOpacity.Text = (My.Forms.Player6.MainTrackBar.Value - 1) & "%"
            End If
            If Me.TrackBar6.Value <= 0 Then
                Me.Timer30.Stop()
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Polls cmplayer7 on each tick: it refreshes the clock, the progress bar and the time labels.
    ''' When fade-out is checked and the remaining time is small enough, it starts the next player.
    ''' Nothing in this method stops Timer19, so the hand-off code runs again on every tick while
    ''' the condition holds.
    ''' </summary>
    Public Sub Timer19_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer19.Tick
        Try
            STimeLabel.Text = TimeOfDay
            DaTeLabel.Text = Today
            Dim SongsTotalSeconds As Integer
            Dim SongsStatusSeconds As Integer
            Dim FadeTime As Integer
            PicQuick7.BackgroundImage = My.Resources.media
            ProgressBar7.Increment(1)
            ' Duration and position are fractional seconds and are rounded when stored in an
            ' Integer; 187.6 becomes 188.
            SongsTotalSeconds = cmplayer7.currentMedia.duration
            SongsStatusSeconds = cmplayer7.Ctlcontrols.currentPosition
            ' Maximum is set before Value, so a position inside the duration stays in range, and
            ' the Increment above is overwritten on every tick.
            ProgressBar7.Maximum = CInt(cmplayer7.currentMedia.duration)
            ProgressBar7.Value = CInt(cmplayer7.Ctlcontrols.currentPosition)
            If My.Forms.Player7.Visible = True Then
                matchPlayersIcons()
            End If
            SongMaxSeconds7.Text = SongsTotalSeconds
            SongsCurrentStatus7.Text = SongsStatusSeconds
            ' Gives decimal minutes, not minutes and seconds: 210 seconds shows "3.50".
            Dim SongsMin As Decimal = SongsTotalSeconds / 60
            SongsMinutes7.Text = FormatNumber(SongsMin, 2)
            ' FormatNumber returns strings that are converted back to numbers here; with 210 total
            ' and 150 played, 3.5 - 2.5 leaves 1.00.
            Dim TotalLeftOfTime As Decimal = FormatNumber(SongsTotalSeconds, 2) / 60 - FormatNumber(SongsStatusSeconds, 2) / 60
            songinMin7.Text = SongsMinutes7.Text
            songMinleft7.Text = FormatNumber(TotalLeftOfTime, 2)
            SongsTimeLeft7.Text = songMinleft7.Text
            ' Remaining whole seconds; in the same example 210 - 150 = 60.
            Dim finaltimetolook As Integer = SongsTotalSeconds - SongsStatusSeconds
            PlayStime7.Text = finaltimetolook
            ' The text is subtracted as a number. An empty or non-numeric entry in
            ' UserInputSeconds counts as 0.
            FadeTime = PlayStime7.Text - Val(UserInputSeconds.Text)
            ' With 60 seconds left and 10 entered by the user, FadeTime is 50, and the hand-off
            ' below fires once it reaches 0 or less.
            fintimetxt7.Text = FadeTime
            If FadeOutInScnds.CheckState = Windows.Forms.CheckState.Checked Then
                ' The label text is compared as a number. Five seconds or fewer left triggers the
                ' hand-off whatever the user entered, and only this branch sets FadeOverride and
                ' FadesInTime7 to 5.
                If PlayStime7.Text <= 5 Then
                    FadeOverride.Text = 5
                    FadesInTime7.Text = "5"
                    ' No selection in ChordsDJList8 gives an empty string, which sends playback to
                    ' player6; any selection sends it to player8.
                    If CStr(ChordsDJList8.SelectedItem) = "" Then
                        ' Timer48 is started before the player call, so it runs even if player6
                        ' throws.
                        Timer48.Start()
                        Try
                            Call player6()
                            SelectionRunning.Text = ChordsDJList6.SelectedItem
                            indexingNum1.Text = ChordsDJList6.SelectedIndex + 1
                            ' A height of 195 is taken as already open and nothing is changed.
                            ' Otherwise the group is changed only when AutoOpenPlayers is checked,
                            ' by swapping the down and up controls and enabling Timer60.
                            If PlayerGroup6.Height = 195 Then
                            Else
                                If AutoOpenPlayers.Checked = True Then
                                    Groupdown6.Visible = False
                                    Timer60.Enabled = True
                                    GroupUp6.Visible = True
                                End If
                            End If
                            ' Timer6 and Timer12 are started only on the player6 path; the player8
                            ' path does not start them.
                            Timer6.Start()
                            Timer12.Enabled = True
                        Catch
                        End Try
                    Else
                        Timer48.Start()
                        Try
                            Call player8()
                            SelectionRunning.Text = ChordsDJList8.SelectedItem
                            indexingNum1.Text = ChordsDJList8.SelectedIndex + 1
                            If PlayerGroup8.Height = 195 Then
                            Else
                                If AutoOpenPlayers.Checked = True Then
                                    Groupdown8.Visible = False
                                    Timer64.Enabled = True
                                    GroupUp8.Visible = True
                                End If
                            End If
                        Catch
                        End Try
                    End If
                ElseIf fintimetxt7.Text <= 0 Then
                    ' Threshold set by the user: the same player6 or player8 hand-off as above,
                    ' without setting FadeOverride or FadesInTime7.
                    If CStr(ChordsDJList8.SelectedItem) = "" Then
                        Timer48.Start()
                        Try
                            Call player6()
                            SelectionRunning.Text = ChordsDJList6.SelectedItem
                            indexingNum1.Text = ChordsDJList6.SelectedIndex + 1
                            If PlayerGroup6.Height = 195 Then
                            Else
                                If AutoOpenPlayers.Checked = True Then
                                    Groupdown6.Visible = False
                                    Timer60.Enabled = True
                                    GroupUp6.Visible = True
                                End If
                            End If
                            Timer6.Start()
                            Timer12.Enabled = True
                        Catch
                        End Try
                    Else
                        Timer48.Start()
                        Try
                            Call player8()
                            SelectionRunning.Text = ChordsDJList8.SelectedItem
                            indexingNum1.Text = ChordsDJList8.SelectedIndex + 1
                            If PlayerGroup8.Height = 195 Then
                            Else
                                If AutoOpenPlayers.Checked = True Then
                                    Groupdown8.Visible = False
                                    Timer64.Enabled = True
                                    GroupUp8.Visible = True
                                End If
                            End If
                        Catch

                        End Try

                    End If
                End If

            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same 5-step fade, applied to TrackBar7, cmplayer7 and Player7.
    ''' </summary>
    Public Sub Timer31_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer31.Tick
        Try
            Me.Timer31.Interval = 5
            Me.TrackBar7.Value = Math.Max(0, Me.TrackBar7.Value - Me.Timer31.Interval) ' this allows us to decrement the tracker bar
            cmplayer7.settings.volume = TrackBar7.Value
            If My.Forms.Player7.Visible = True Then
                My.Forms.Player7.MainTrackBar.Value = Me.TrackBar7.Value
                My.Forms.Player7.LabelOpacity.Text = (My.Forms.Player7.MainTrackBar.Value - 1) & "%"
            End If
            If Me.TrackBar7.Value <= 0 Then
                Me.Timer31.Stop()
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Each button only starts its fade timer. Starting a timer that is already running has no
    ''' further effect, and at volume 0 the timer stops on its next tick.
    ''' </summary>
    Public Sub volumeminzer2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles volumeminzer2.Click
        Try
            Me.Timer26.Start()
        Catch ex As Exception

        End Try
    End Sub
    Public Sub volumeminzer3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles volumeminzer3.Click
        Try
            Me.Timer27.Start()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Handles the volumeminzer6 button and fades player 6 through Timer30.
    ''' </summary>
    Public Sub volumeminzer5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles volumeminzer6.Click
        Try
            Me.Timer30.Start()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Handles the volumeminzer7 button and fades player 7 through Timer31.
    ''' </summary>
    Public Sub volumeminzer6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles volumeminzer7.Click
        Try
            Me.Timer31.Start()
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Switches player 4's area to the web view by hiding cmplayer4, enabling ViewWebBrw4 and
    ''' disabling GotoWebPage4. Only the helper that is called depends on ConfPlayView2.
    ''' </summary>
    Public Sub GotoWebPage1pno_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GotoWebPage4.Click
        Try

            ' Because of Option Compare Text, "active" in any letter case also selects weboffset2.
            If My.Settings.ConfPlayView2 = "Active" Then
                Call weboffset2()
                ' Both outcomes of this check set the same two button states.
                If My.Settings.webdjbrow4 = Nothing Then

                    ViewWebBrw4.Enabled = True
                    GotoWebPage4.Enabled = False
                Else

                    ViewWebBrw4.Enabled = True
                    GotoWebPage4.Enabled = False
                End If

                cmplayer4.Visible = False
            Else
                Call WebOff()
                If My.Settings.webdjbrow4 = Nothing Then

                    ViewWebBrw4.Enabled = True
                    GotoWebPage4.Enabled = False
                Else

                    ViewWebBrw4.Enabled = True
                    GotoWebPage4.Enabled = False
                End If

                cmplayer4.Visible = False
            End If
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Brings player 4's media control and song list back into view and hides viewlinecontrolE.
    ''' </summary>
    Public Sub HideWebPgBrwpno_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HideWebPgBrw4.Click
        Try

            cmplayer4.Visible = True
            ChordsDJList4.Visible = True
            viewlinecontrolE.Visible = False
        Catch
        End Try
    End Sub


End Class
