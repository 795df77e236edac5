' Drives four video players held on other forms (CreatePic2, CreatePic3, CreatePic17 and
' PLAYLISTCOLOR) from timers on this form. Timer10, Timer11 and Timer12 poll one player's play
' state and, unless it is playing, load a random entry from a matching PlayerControl list box.
' With AudioMix checked, a ring of timers passes full volume from one player to the next: a delay
' timer starts a fade-down on one player's TrackBar and a fade-up on the next, and the fade-down,
' on reaching 0, starts the next delay timer. ResetAllVIdeos empties the players, clears the saved
' sound selections and halts the pick timers. Option Compare Text makes string comparisons in this
' file case-insensitive.
Option Compare Text

Partial Public Class PelneliaSelect
    Inherits System.Windows.Forms.Form



#Region "END OF VIDEO START POINTS FOR MULTIVIEW AND SOUND BASED VIDEO PLAYERS  "

    ''' <summary>
    ''' Pick cycle for PLAYLISTCOLOR fed from ListBox4. Any exception, including one from an empty
    ''' list, is swallowed by the bare Catch, so the tick ends quietly and the next tick tries
    ''' again.
    ''' </summary>
    Private Sub Timer10_Tick(sender As System.Object, e As System.EventArgs) Handles Timer10.Tick
        Try
            ' Only a playing video is left alone. Every other state reaches one of the identical
            ' pick blocks below.
            If PLAYLISTCOLOR.cmplayer1.playState = WMPLib.WMPPlayState.wmppsPlaying Then Exit Sub


            ' Only this branch calls Refresh after clearing the URL; the other branches go
            ' straight from clearing to loading the new item.
            If PLAYLISTCOLOR.cmplayer1.playState = WMPLib.WMPPlayState.wmppsPaused Then
                PLAYLISTCOLOR.cmplayer1.URL = Nothing
                PLAYLISTCOLOR.cmplayer1.Refresh()
                ' A new generator is built each tick and seeded from a Guid hash, so generators
                ' created close together do not share a time-based seed and repeat the same pick.
                Dim RandomGenerator4 As New Random(Guid.NewGuid().GetHashCode())
                Dim listCount4 As Integer = PlayerControl.ListBox4.Items.Count
                ' The upper bound of Next is exclusive, so this yields 1 to count, and subtracting
                ' 1 gives a valid index. With 5 items it returns 1 to 5, giving index 0 to 4. With
                ' an empty list Next(1, 1) returns 1, index 0 is rejected, and the player is left
                ' with no URL.
                Dim randomNumber4 As Integer = RandomGenerator4.[Next](1, listCount4 + 1)
                PlayerControl.ListBox4.SelectedIndex = randomNumber4 - 1
                ' Selecting through the list box leaves the chosen row highlighted in
                ' PlayerControl, and the selected item then becomes the player's new URL.
                PLAYLISTCOLOR.cmplayer1.URL = PlayerControl.ListBox4.SelectedItem
                PLAYLISTCOLOR.cmplayer1.Visible = True

                Exit Sub
            End If

            If PLAYLISTCOLOR.cmplayer1.playState = WMPLib.WMPPlayState.wmppsWaiting Then
                PLAYLISTCOLOR.cmplayer1.URL = Nothing

                Dim RandomGenerator4 As New Random(Guid.NewGuid().GetHashCode())
                Dim listCount4 As Integer = PlayerControl.ListBox4.Items.Count
                Dim randomNumber4 As Integer = RandomGenerator4.[Next](1, listCount4 + 1)
                PlayerControl.ListBox4.SelectedIndex = randomNumber4 - 1
                PLAYLISTCOLOR.cmplayer1.URL = PlayerControl.ListBox4.SelectedItem
                PLAYLISTCOLOR.cmplayer1.Visible = True

                Exit Sub
            End If

            If PLAYLISTCOLOR.cmplayer1.playState = WMPLib.WMPPlayState.wmppsUndefined Then
                PLAYLISTCOLOR.cmplayer1.URL = Nothing

                Dim RandomGenerator4 As New Random(Guid.NewGuid().GetHashCode())
                Dim listCount4 As Integer = PlayerControl.ListBox4.Items.Count
                Dim randomNumber4 As Integer = RandomGenerator4.[Next](1, listCount4 + 1)
                PlayerControl.ListBox4.SelectedIndex = randomNumber4 - 1
                PLAYLISTCOLOR.cmplayer1.URL = PlayerControl.ListBox4.SelectedItem
                PLAYLISTCOLOR.cmplayer1.Visible = True

                Exit Sub
            End If

            ' Reached by every state not tested above, such as stopped, media ended or ready.
            PLAYLISTCOLOR.cmplayer1.URL = Nothing
            Dim RandomGenerator As New Random(Guid.NewGuid().GetHashCode())
            Dim listCount As Integer = PlayerControl.ListBox4.Items.Count
            Dim randomNumber As Integer = RandomGenerator.[Next](1, listCount + 1)
            PlayerControl.ListBox4.SelectedIndex = randomNumber - 1
            PLAYLISTCOLOR.cmplayer1.URL = PlayerControl.ListBox4.SelectedItem
            PLAYLISTCOLOR.cmplayer1.Visible = True
            Exit Sub
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same pick cycle as Timer10, but for CreatePic17 fed from ListBox3.
    ''' </summary>
    Private Sub Timer11_Tick(sender As System.Object, e As System.EventArgs) Handles Timer11.Tick
        Try
            If CreatePic17.cmplayer1.playState = WMPLib.WMPPlayState.wmppsPlaying Then Exit Sub


            If CreatePic17.cmplayer1.playState = WMPLib.WMPPlayState.wmppsPaused Then
                CreatePic17.cmplayer1.URL = Nothing
                CreatePic17.cmplayer1.Refresh()
                Dim RandomGenerator4 As New Random(Guid.NewGuid().GetHashCode())
                Dim listCount4 As Integer = PlayerControl.ListBox3.Items.Count
                Dim randomNumber4 As Integer = RandomGenerator4.[Next](1, listCount4 + 1)
                PlayerControl.ListBox3.SelectedIndex = randomNumber4 - 1
                CreatePic17.cmplayer1.URL = PlayerControl.ListBox3.SelectedItem
                CreatePic17.cmplayer1.Visible = True

                Exit Sub
            End If

            If CreatePic17.cmplayer1.playState = WMPLib.WMPPlayState.wmppsWaiting Then
                CreatePic17.cmplayer1.URL = Nothing

                Dim RandomGenerator4 As New Random(Guid.NewGuid().GetHashCode())
                Dim listCount4 As Integer = PlayerControl.ListBox3.Items.Count
                Dim randomNumber4 As Integer = RandomGenerator4.[Next](1, listCount4 + 1)
                PlayerControl.ListBox3.SelectedIndex = randomNumber4 - 1
                CreatePic17.cmplayer1.URL = PlayerControl.ListBox3.SelectedItem
                CreatePic17.cmplayer1.Visible = True

                Exit Sub
            End If

            If CreatePic17.cmplayer1.playState = WMPLib.WMPPlayState.wmppsUndefined Then
                CreatePic17.cmplayer1.URL = Nothing

                Dim RandomGenerator4 As New Random(Guid.NewGuid().GetHashCode())
                Dim listCount4 As Integer = PlayerControl.ListBox3.Items.Count
                Dim randomNumber4 As Integer = RandomGenerator4.[Next](1, listCount4 + 1)
                PlayerControl.ListBox3.SelectedIndex = randomNumber4 - 1
                CreatePic17.cmplayer1.URL = PlayerControl.ListBox3.SelectedItem
                CreatePic17.cmplayer1.Visible = True

                Exit Sub
            End If

            CreatePic17.cmplayer1.URL = Nothing
            Dim RandomGenerator As New Random(Guid.NewGuid().GetHashCode())
            Dim listCount As Integer = PlayerControl.ListBox3.Items.Count
            Dim randomNumber As Integer = RandomGenerator.[Next](1, listCount + 1)
            PlayerControl.ListBox3.SelectedIndex = randomNumber - 1
            CreatePic17.cmplayer1.URL = PlayerControl.ListBox3.SelectedItem
            CreatePic17.cmplayer1.Visible = True
            Exit Sub
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same pick cycle for CreatePic3 with ListBox2, but this one also tests
    ''' wmppsMediaEnded.
    ''' </summary>
    Private Sub Timer12_Tick(sender As System.Object, e As System.EventArgs) Handles Timer12.Tick
        Try
            If CreatePic3.cmplayer1.playState = WMPLib.WMPPlayState.wmppsPlaying Then Exit Sub


            ' Here Refresh is paired with the media-ended case, while paused is handled like
            ' waiting.
            If CreatePic3.cmplayer1.playState = WMPLib.WMPPlayState.wmppsMediaEnded Then
                CreatePic3.cmplayer1.URL = Nothing
                CreatePic3.cmplayer1.Refresh()
                Dim RandomGenerator4 As New Random(Guid.NewGuid().GetHashCode())
                Dim listCount4 As Integer = PlayerControl.ListBox2.Items.Count
                Dim randomNumber4 As Integer = RandomGenerator4.[Next](1, listCount4 + 1)
                PlayerControl.ListBox2.SelectedIndex = randomNumber4 - 1
                CreatePic3.cmplayer1.URL = PlayerControl.ListBox2.SelectedItem
                CreatePic3.cmplayer1.Visible = True

                Exit Sub
            End If

            If CreatePic3.cmplayer1.playState = WMPLib.WMPPlayState.wmppsPaused Then
                CreatePic3.cmplayer1.URL = Nothing

                Dim RandomGenerator4 As New Random(Guid.NewGuid().GetHashCode())
                Dim listCount4 As Integer = PlayerControl.ListBox2.Items.Count
                Dim randomNumber4 As Integer = RandomGenerator4.[Next](1, listCount4 + 1)
                PlayerControl.ListBox2.SelectedIndex = randomNumber4 - 1
                CreatePic3.cmplayer1.URL = PlayerControl.ListBox2.SelectedItem
                CreatePic3.cmplayer1.Visible = True

                Exit Sub
            End If
            If CreatePic3.cmplayer1.playState = WMPLib.WMPPlayState.wmppsWaiting Then
                CreatePic3.cmplayer1.URL = Nothing

                Dim RandomGenerator4 As New Random(Guid.NewGuid().GetHashCode())
                Dim listCount4 As Integer = PlayerControl.ListBox2.Items.Count
                Dim randomNumber4 As Integer = RandomGenerator4.[Next](1, listCount4 + 1)
                PlayerControl.ListBox2.SelectedIndex = randomNumber4 - 1
                CreatePic3.cmplayer1.URL = PlayerControl.ListBox2.SelectedItem
                CreatePic3.cmplayer1.Visible = True

                Exit Sub
            End If
            If CreatePic3.cmplayer1.playState = WMPLib.WMPPlayState.wmppsUndefined Then
                CreatePic3.cmplayer1.URL = Nothing


                Dim RandomGenerator4 As New Random(Guid.NewGuid().GetHashCode())
                Dim listCount4 As Integer = PlayerControl.ListBox2.Items.Count
                Dim randomNumber4 As Integer = RandomGenerator4.[Next](1, listCount4 + 1)
                PlayerControl.ListBox2.SelectedIndex = randomNumber4 - 1
                CreatePic3.cmplayer1.URL = PlayerControl.ListBox2.SelectedItem
                CreatePic3.cmplayer1.Visible = True

                Exit Sub
            End If

            CreatePic3.cmplayer1.URL = Nothing
            Dim RandomGenerator As New Random(Guid.NewGuid().GetHashCode())
            Dim listCount As Integer = PlayerControl.ListBox2.Items.Count
            Dim randomNumber As Integer = RandomGenerator.[Next](1, listCount + 1)
            PlayerControl.ListBox2.SelectedIndex = randomNumber - 1
            CreatePic3.cmplayer1.URL = PlayerControl.ListBox2.SelectedItem
            CreatePic3.cmplayer1.Visible = True
            Exit Sub
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Fade-up for CreatePic2, driven by TrackBar1 in steps of 1 per tick. Math.Min caps it at 100,
    ''' so from 0 it takes 100 ticks to reach full volume and then stops. It is started by Timer355
    ''' and by AudioMix.
    ''' </summary>
    Private Sub Timer33_Tick(sender As System.Object, e As System.EventArgs) Handles Timer33.Tick
        Try
            Timer33.Interval = 1
            TrackBar1.Value = Math.Min(100, TrackBar1.Value + Timer33.Interval)
            ' The slider value is written straight into the player's volume, so the slider always
            ' shows the level being heard.
            CreatePic2.cmplayer1.settings.volume = TrackBar1.Value
            If TrackBar1.Value >= 100 Then Timer33.Stop()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Fade-down for CreatePic2. Math.Max keeps the value from going below 0, and reaching 0 hands
    ''' the ring on to Timer353.
    ''' </summary>
    Private Sub Timer341_Tick(sender As System.Object, e As System.EventArgs) Handles Timer341.Tick
        Try
            Timer341.Interval = 1
            TrackBar1.Value = Math.Max(0, TrackBar1.Value - Timer341.Interval)
            CreatePic2.cmplayer1.settings.volume = TrackBar1.Value
            If TrackBar1.Value <= 0 Then Timer353.Start() : Timer341.Stop()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Fade-down for CreatePic3 on TrackBar2. At 0 it starts Timer354, the next delay in the ring.
    ''' </summary>
    Private Sub Timer342_Tick(sender As System.Object, e As System.EventArgs) Handles Timer342.Tick
        Try
            Timer342.Interval = 1
            TrackBar2.Value = Math.Max(0, TrackBar2.Value - Timer342.Interval)
            CreatePic3.cmplayer1.settings.volume = TrackBar2.Value
            If TrackBar2.Value <= 0 Then Timer354.Start() : Timer342.Stop()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Fade-down for CreatePic17 on TrackBar3. At 0 it starts Timer355.
    ''' </summary>
    Private Sub Timer343_Tick(sender As System.Object, e As System.EventArgs) Handles Timer343.Tick
        Try
            Timer343.Interval = 1
            TrackBar3.Value = Math.Max(0, TrackBar3.Value - Timer343.Interval)
            CreatePic17.cmplayer1.settings.volume = TrackBar3.Value
            If TrackBar3.Value <= 0 Then Timer355.Start() : Timer343.Stop()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Fade-down for PLAYLISTCOLOR on TrackBar4. At 0 it starts Timer352, which closes the ring
    ''' back to CreatePic2.
    ''' </summary>
    Private Sub Timer344_Tick(sender As System.Object, e As System.EventArgs) Handles Timer344.Tick
        Try
            Timer344.Interval = 1
            TrackBar4.Value = Math.Max(0, TrackBar4.Value - Timer344.Interval)
            PLAYLISTCOLOR.cmplayer1.settings.volume = TrackBar4.Value
            If TrackBar4.Value <= 0 Then Timer352.Start() : Timer344.Stop()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' One-shot delay before the crossfade from CreatePic2 to CreatePic3. The ring runs 352 to
    ''' (341, 34), then 353 to (342, 35), then 354 to (343, 36), then 355 to (344, 33), and back to
    ''' 352.
    ''' </summary>
    Private Sub Timer352_Tick(sender As System.Object, e As System.EventArgs) Handles Timer352.Tick
        Try


            Try
                ' The text is in seconds, so "10" gives 10000 ms. Because the timer stops in this
                ' same tick, the new interval only applies the next time it is started. If the
                ' text does not convert, the inner Catch keeps the old interval and the fades
                ' below still start.
                Timer352.Interval = (CInt(VolumeSliderTime.Text) * 1000)
            Catch
            End Try

            ' Starting both timers together gives a crossfade: CreatePic2 falls while CreatePic3
            ' rises.
            Timer341.Start()
            Timer34.Start()

            ' Stopping here makes this a one-shot delay. It runs again only when Timer344 reaches
            ' 0.
            Timer352.Stop()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Delay before the crossfade from CreatePic3 (Timer342, down) to CreatePic17 (Timer35, up). It
    ''' is started by Timer341.
    ''' </summary>
    Private Sub Timer353_Tick(sender As System.Object, e As System.EventArgs) Handles Timer353.Tick
        Try


            Try
                Timer353.Interval = (CInt(VolumeSliderTime.Text) * 1000)
            Catch
            End Try

            Timer342.Start()
            Timer35.Start()

            Timer353.Stop()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Delay before the crossfade from CreatePic17 (Timer343, down) to PLAYLISTCOLOR (Timer36, up).
    ''' It is started by Timer342.
    ''' </summary>
    Private Sub Timer354_Tick(sender As System.Object, e As System.EventArgs) Handles Timer354.Tick
        Try


            Try
                Timer354.Interval = (CInt(VolumeSliderTime.Text) * 1000)
            Catch
            End Try
            Timer343.Start()
            Timer36.Start()
            Timer354.Stop()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Delay before the crossfade from PLAYLISTCOLOR (Timer344, down) back to CreatePic2 (Timer33,
    ''' up). It is started by Timer343.
    ''' </summary>
    Private Sub Timer355_Tick(sender As System.Object, e As System.EventArgs) Handles Timer355.Tick
        Try


            Try
                Timer355.Interval = (CInt(VolumeSliderTime.Text) * 1000)
            Catch
            End Try

            Timer344.Start()
            Timer33.Start()
            Timer355.Stop()
        Catch
        End Try
    End Sub


    Private Sub Timer356_Tick(sender As System.Object, e As System.EventArgs) Handles Timer356.Tick

    End Sub
    ''' <summary>
    ''' Faster fade-down in steps of 5 with no follow-on timer. From 100 it reaches 0 after 20 ticks
    ''' and simply stops.
    ''' </summary>
    Public Sub Timer25_Tick(ByVal sender As [Object], ByVal e As EventArgs) Handles Timer25.Tick
        Try
            Timer25.Interval = 5
            TrackBar1.Value -= Timer25.Interval
            CreatePic2.cmplayer1.settings.volume = TrackBar1.Value
            If TrackBar1.Value <= 0 Then Timer25.Stop()
        Catch
        End Try
    End Sub


    ''' <summary>
    ''' Steps TrackBar2 down by 5 each tick and copies its value into CreatePic2's volume, stopping
    ''' at 0.
    ''' </summary>
    Public Sub Timer26_Tick(ByVal sender As [Object], ByVal e As EventArgs) Handles Timer26.Tick
        Try
            Timer26.Interval = 5
            TrackBar2.Value -= Timer26.Interval
            CreatePic2.cmplayer1.settings.volume = TrackBar2.Value
            If TrackBar2.Value <= 0 Then Timer26.Stop()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Steps TrackBar3 and CreatePic17 down by 5 each tick, stopping at 0.
    ''' </summary>
    Public Sub Timer27_Tick(ByVal sender As [Object], ByVal e As EventArgs) Handles Timer27.Tick
        Try
            Timer27.Interval = 5
            TrackBar3.Value -= Timer27.Interval
            CreatePic17.cmplayer1.settings.volume = TrackBar3.Value
            If TrackBar3.Value <= 0 Then Timer27.Stop()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Steps TrackBar4 and PLAYLISTCOLOR down by 5 each tick, stopping at 0.
    ''' </summary>
    Public Sub Timer28_Tick(ByVal sender As [Object], ByVal e As EventArgs) Handles Timer28.Tick
        Try
            Timer28.Interval = 5
            TrackBar4.Value -= Timer28.Interval
            PLAYLISTCOLOR.cmplayer1.settings.volume = TrackBar4.Value
            If TrackBar4.Value <= 0 Then Timer28.Stop()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Fade-up for CreatePic3 on TrackBar2, capped at 100. It is started by Timer352.
    ''' </summary>
    Public Sub Timer34_Tick(ByVal sender As [Object], ByVal e As EventArgs) Handles Timer34.Tick
        Try
            Timer34.Interval = 1
            TrackBar2.Value = Math.Min(100, TrackBar2.Value + Timer34.Interval)
            CreatePic3.cmplayer1.settings.volume = TrackBar2.Value
            If TrackBar2.Value >= 100 Then Timer34.Stop()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Fade-up for CreatePic17 on TrackBar3, capped at 100. It is started by Timer353.
    ''' </summary>
    Public Sub Timer35_Tick(ByVal sender As [Object], ByVal e As EventArgs) Handles Timer35.Tick
        Try
            Timer35.Interval = 1
            TrackBar3.Value = Math.Min(100, TrackBar3.Value + Timer35.Interval)
            CreatePic17.cmplayer1.settings.volume = TrackBar3.Value
            If TrackBar3.Value >= 100 Then Timer35.Stop()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Fade-up for PLAYLISTCOLOR on TrackBar4, capped at 100. It is started by Timer354.
    ''' </summary>
    Public Sub Timer36_Tick(ByVal sender As [Object], ByVal e As EventArgs) Handles Timer36.Tick
        Try
            Timer36.Interval = 1
            TrackBar4.Value = Math.Min(100, TrackBar4.Value + Timer36.Interval)
            PLAYLISTCOLOR.cmplayer1.settings.volume = TrackBar4.Value
            If TrackBar4.Value >= 100 Then Timer36.Stop()
        Catch
        End Try
    End Sub
#End Region

#Region "VOLUME CONTROL ON VIDEOS SPLASH SCREENS 2 multiscreens by NO INTERUPTION playback "

    ''' <summary>
    ''' Checking the box arms the volume ring with CreatePic2 at full volume and the other players
    ''' muted. Unchecking it halts the ring. Errors are swallowed.
    ''' </summary>
    Private Sub AudioMix_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles AudioMix.CheckedChanged
        Try
            If AudioMix.Checked = True Then

                If TrackBar1.Value < 100 Then 'dynamic volume  takes in previous sound level
                    ' TrackBar1 is set to 100 further down in this handler, so Timer33 finds 100
                    ' on its first tick and stops.
                    Timer33.Start()
                    ''if already at 100 do not try to set any max value

                    CreatePic2.cmplayer1.settings.volume = Me.TrackBar1.Value
                End If

                If VolumeSliderTime.Text = "" Then VolumeSliderTime.Text = "10" 'prevent crash when some one attempt to check the box with the text box being blank

                ' Muting the other three players means only CreatePic2 is heard at first. Each of
                ' the others is raised in turn by Timer34, Timer35 and Timer36 as the ring
                ' advances.
                TrackBar2.Value = 0
                CreatePic3.cmplayer1.settings.volume = Me.TrackBar2.Value

                TrackBar3.Value = 0
                CreatePic17.cmplayer1.settings.volume = Me.TrackBar3.Value
                TrackBar4.Value = 0
                PLAYLISTCOLOR.cmplayer1.settings.volume = Me.TrackBar4.Value

                ' This blocks the UI thread for half a second. No form timer ticks and the window
                ' does not repaint during the pause.
                Threading.Thread.Sleep(500)  'allow videos to pull and jackets to start

                TrackBar1.Value = 100
                CreatePic2.cmplayer1.settings.volume = Me.TrackBar1.Value 'go to 100

                ' The first wait uses whatever interval Timer352 already has. The text box value
                ' is applied only after Timer352 ticks.
                Timer352.Start() 'used to start Jacket music in loop with video closings
            Else

                ' Turning the option off disables the delay and fade-down timers, which breaks the
                ' ring. The fade-up timers Timer33 to Timer36 are not touched, so a rise already
                ' under way still finishes at 100. Every volume stays where it was.
                CreatePic8.CreatePictureBox1.Visible = True
                Timer341.Enabled = False
                Timer342.Enabled = False
                Timer343.Enabled = False
                Timer344.Enabled = False
                Timer352.Enabled = False
                Timer353.Enabled = False
                Timer354.Enabled = False
                Timer355.Enabled = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Empties all four players, clears the four saved sound selections and disables the pick
    ''' timers. Exceptions are swallowed.
    ''' </summary>
    Private Sub ResetAllVIdeos_Click(sender As System.Object, e As System.EventArgs) Handles ResetAllVIdeos.Click
        Try
            ''------------------------------------multi control loops cx------------------------------------
            CreatePic2.cmplayer1.URL = Nothing
            ' Each player gets the same four steps: clear its URL, hide it, disable its form's
            ' Timer5, and refresh it.
            CreatePic2.cmplayer1.Visible = False
            CreatePic2.Timer5.Enabled = False
            CreatePic2.cmplayer1.Refresh()

            CreatePic3.cmplayer1.URL = Nothing
            CreatePic3.cmplayer1.Visible = False
            CreatePic3.Timer5.Enabled = False
            CreatePic3.cmplayer1.Refresh()


            CreatePic17.cmplayer1.URL = Nothing
            CreatePic17.cmplayer1.Visible = False
            CreatePic17.Timer5.Enabled = False
            CreatePic17.cmplayer1.Refresh()

            PLAYLISTCOLOR.cmplayer1.URL = Nothing
            PLAYLISTCOLOR.cmplayer1.Visible = False
            PLAYLISTCOLOR.Timer5.Enabled = False
            PLAYLISTCOLOR.cmplayer1.Refresh()
            ''''''-----------------end for image multi-------------

            ''------------reste sound source - sound is loop not on timers----------------
            My.Settings.soundsel1 = Nothing
            My.Settings.soundsel2 = Nothing
            My.Settings.soundsel3 = Nothing
            My.Settings.soundsel4 = Nothing
            ' Saving writes the cleared selections to the user settings, so they stay empty on the
            ' next run.
            My.Settings.Save()

            ' An emptied player is not playing, so Timer10 to Timer12 would load a random item
            ' again on their next tick. Disabling them keeps the players empty.
            Timer9.Enabled = False
            Timer10.Enabled = False
            Timer11.Enabled = False
            Timer12.Enabled = False

        Catch ex As Exception

        End Try
    End Sub

#End Region

End Class
