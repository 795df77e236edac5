' Rotates a set of full-screen picture windows on a timer and switches a solo picture mode on and
' off. On each Timer7 tick the handler re-reads its own interval from VideoTimng and matches
' CreatePic18's visibility to HideWOrld. It then draws a random roll, maximizes and fades in one
' of CreatePic2, CreatePic3, CreatePic5, CreatePic17 or PLAYLISTCOLOR, and minimizes the others.
' The PictureSolo handler shows one group of windows and hides another while starting Timer8, and
' undoes this when unchecked. Every failure in both handlers ends in an empty Catch, so errors
' leave no trace.
Imports Microsoft
Imports WMPLib
Imports AxWMPLib
Imports System.Threading

Partial Public Class PelneliaSelect
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs one rotation step per tick. All fades use Thread.Sleep on the thread that raised the
    ''' tick, so the form stops responding while a window fades in. Any exception skips the rest of
    ''' the tick without a message.
    ''' </summary>
    Private Sub Timer7_Tick(sender As System.Object, e As System.EventArgs) Handles Timer7.Tick
        Try

            ' The Text is converted to a number by late binding and turned from seconds into
            ' milliseconds, so "5" gives 5000 ms. Non-numeric or empty text throws before anything
            ' else runs; the outer Catch ends the tick and the interval keeps its old value.
            Timer7.Interval = VideoTimng.Text * 1000

            ' This check runs on every tick, so toggling HideWOrld takes effect only at the next
            ' tick, not at once. The form and its CreatePictureBox1 are always switched together.
            If HideWOrld.CheckState = CheckState.Checked Then

                CreatePic18.Visible = False
                CreatePic18.CreatePictureBox1.Visible = False

            Else
                CreatePic18.Visible = True
                CreatePic18.CreatePictureBox1.Visible = True


            End If


            ' A new Random is created every tick and is seeded from a Guid.
            Dim random As New Random(Guid.NewGuid().GetHashCode())
            ' Next(1, 13) excludes the upper bound, so roll is 1 to 12. The branches below map
            ' these twelve values to five windows with unequal odds: CreatePic2 on 2, 5, 7 and 11
            ' (4 in 12), CreatePic3 on 1, 10 and 12 (3 in 12), CreatePic17 on 3 and 6,
            ' PLAYLISTCOLOR on 4 and 9 (2 in 12 each), and CreatePic5 only on 8 (1 in 12).
            Dim roll As Integer = random.Next(1, 13)

            ' Each branch uses the same pattern: maximize the chosen window, fade it in, then
            ' minimize every other rotating window. Because the others are minimized only after
            ' the fade ends, the window shown before stays behind the new one until it is fully
            ' opaque.
            If roll = 1 Then
                Try

                    ' Maximizing before the fade makes the window cover the screen from its first,
                    ' transparent frame.
                    CreatePic3.WindowState = FormWindowState.Maximized

                    ' The Double loop adds 0.1 each pass and runs to 1.1, so it takes about a
                    ' dozen steps. With 50 ms sleeps a fade lasts at least 550 ms. Refresh forces
                    ' a repaint at each opacity step, because no messages are handled during the
                    ' sleep.
                    For i As Double = 0 To 1 + 0.1 Step 0.1

                        CreatePic3.Opacity = i
                        CreatePic3.Refresh()
                        Threading.Thread.Sleep(50)

                    Next

                    ' CreatePic2, CreatePic17, PLAYLISTCOLOR and CreatePic5 get both minimized and
                    ' set to zero opacity. A later fade-in therefore always starts from fully
                    ' transparent.
                    CreatePic2.WindowState = FormWindowState.Minimized
                    CreatePic2.Opacity = 0

                    CreatePic17.WindowState = FormWindowState.Minimized
                    CreatePic17.Opacity = 0

                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.Opacity = 0

                    CreatePic5.WindowState = FormWindowState.Minimized
                    CreatePic5.Opacity = 0

                    ' CreatePic6, CreatePic7 and CreatePic8 are only minimized; their opacity is
                    ' not changed here.
                    CreatePic6.WindowState = FormWindowState.Minimized

                    CreatePic7.WindowState = FormWindowState.Minimized

                    CreatePic8.WindowState = FormWindowState.Minimized


                Catch

                End Try

            ElseIf roll = 2 Then

                ' Same as roll 1 but for CreatePic2, with 75 ms steps, so this fade lasts about
                ' one and a half times as long.
                Try
                    CreatePic2.WindowState = FormWindowState.Maximized

                    For i As Double = 0 To 1 + 0.1 Step 0.1
                        CreatePic2.Opacity = i
                        CreatePic2.Refresh()
                        Threading.Thread.Sleep(75)
                    Next



                    ' An exception in any of these lines leaves the windows after it in their
                    ' previous state, because the inner Catch ends the branch.
                    CreatePic5.WindowState = FormWindowState.Minimized
                    CreatePic5.Opacity = 0


                    CreatePic3.WindowState = FormWindowState.Minimized
                    CreatePic3.Opacity = 0

                    CreatePic17.WindowState = FormWindowState.Minimized
                    CreatePic17.Opacity = 0

                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.Opacity = 0

                    CreatePic6.WindowState = FormWindowState.Minimized

                    CreatePic7.WindowState = FormWindowState.Minimized

                    CreatePic8.WindowState = FormWindowState.Minimized

                Catch

                End Try

            ElseIf roll = 3 Then

                ' Selects CreatePic17 at the 50 ms fade speed; roll 6 does exactly the same.
                Try


                    CreatePic17.WindowState = FormWindowState.Maximized

                    For i As Double = 0 To 1 + 0.1 Step 0.1
                        CreatePic17.Opacity = i
                        CreatePic17.Refresh()
                        Threading.Thread.Sleep(50)
                    Next

                    CreatePic3.WindowState = FormWindowState.Minimized
                    CreatePic3.Opacity = 0
                    CreatePic2.WindowState = FormWindowState.Minimized
                    CreatePic2.Opacity = 0
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.Opacity = 0

                    CreatePic5.WindowState = FormWindowState.Minimized
                    CreatePic5.Opacity = 0
                    CreatePic6.WindowState = FormWindowState.Minimized
                    CreatePic7.WindowState = FormWindowState.Minimized

                    CreatePic8.WindowState = FormWindowState.Minimized
                Catch

                End Try

            ElseIf roll = 4 Then

                ' Selects PLAYLISTCOLOR; roll 9 repeats this branch with the same timing.
                Try

                    PLAYLISTCOLOR.WindowState = FormWindowState.Maximized

                    For i As Double = 0 To 1 + 0.1 Step 0.1

                        PLAYLISTCOLOR.Opacity = i
                        PLAYLISTCOLOR.Refresh()

                        Threading.Thread.Sleep(50)

                    Next

                    CreatePic3.WindowState = FormWindowState.Minimized
                    CreatePic3.Opacity = 0
                    CreatePic2.WindowState = FormWindowState.Minimized
                    CreatePic2.Opacity = 0
                    CreatePic17.WindowState = FormWindowState.Minimized
                    CreatePic17.Opacity = 0
                    CreatePic5.WindowState = FormWindowState.Minimized
                    CreatePic5.Opacity = 0
                    CreatePic6.WindowState = FormWindowState.Minimized
                    CreatePic7.WindowState = FormWindowState.Minimized

                    CreatePic8.WindowState = FormWindowState.Minimized

                Catch

                End Try

            ElseIf roll = 5 Then

                ' A second CreatePic2 branch, unlike roll 2 it fades at 50 ms per step.
                Try

                    CreatePic2.WindowState = FormWindowState.Maximized

                    For i As Double = 0 To 1 + 0.1 Step 0.1
                        CreatePic2.Opacity = i
                        CreatePic2.Refresh()
                        Threading.Thread.Sleep(50)
                    Next

                    CreatePic3.WindowState = FormWindowState.Minimized
                    CreatePic3.Opacity = 0
                    CreatePic17.WindowState = FormWindowState.Minimized
                    CreatePic17.Opacity = 0
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.Opacity = 0
                    CreatePic5.WindowState = FormWindowState.Minimized
                    CreatePic5.Opacity = 0
                    CreatePic6.WindowState = FormWindowState.Minimized
                    CreatePic7.WindowState = FormWindowState.Minimized

                    CreatePic8.WindowState = FormWindowState.Minimized

                Catch

                End Try

            ElseIf roll = 6 Then

                Try

                    CreatePic17.WindowState = FormWindowState.Maximized

                    For i As Double = 0 To 1 + 0.1 Step 0.1

                        CreatePic17.Opacity = i
                        CreatePic17.Refresh()
                        Threading.Thread.Sleep(50)

                    Next

                    CreatePic3.WindowState = FormWindowState.Minimized
                    CreatePic3.Opacity = 0
                    CreatePic2.WindowState = FormWindowState.Minimized
                    CreatePic2.Opacity = 0
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.Opacity = 0
                    CreatePic5.WindowState = FormWindowState.Minimized
                    CreatePic5.Opacity = 0
                    CreatePic6.WindowState = FormWindowState.Minimized
                    CreatePic7.WindowState = FormWindowState.Minimized

                    CreatePic8.WindowState = FormWindowState.Minimized

                Catch

                End Try

            ElseIf roll = 7 Then

                Try

                    CreatePic2.WindowState = FormWindowState.Maximized

                    For i As Double = 0 To 1 + 0.1 Step 0.1
                        CreatePic2.Opacity = i
                        CreatePic2.Refresh()
                        Threading.Thread.Sleep(50)
                    Next

                    CreatePic3.WindowState = FormWindowState.Minimized
                    CreatePic3.Opacity = 0
                    CreatePic17.WindowState = FormWindowState.Minimized
                    CreatePic17.Opacity = 0
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.Opacity = 0
                    CreatePic5.WindowState = FormWindowState.Minimized
                    CreatePic5.Opacity = 0
                    CreatePic6.WindowState = FormWindowState.Minimized
                    CreatePic7.WindowState = FormWindowState.Minimized

                    CreatePic8.WindowState = FormWindowState.Minimized

                Catch

                End Try


            ElseIf roll = 8 Then

                ' The only branch for CreatePic5, and it uses the slower 75 ms step like roll 2.
                Try
                    CreatePic5.WindowState = FormWindowState.Maximized

                    For i As Double = 0 To 1 + 0.1 Step 0.1
                        CreatePic5.Opacity = i
                        CreatePic5.Refresh()
                        Threading.Thread.Sleep(75)
                    Next
                    CreatePic2.WindowState = FormWindowState.Minimized
                    CreatePic2.Opacity = 0
                    CreatePic17.WindowState = FormWindowState.Minimized
                    CreatePic17.Opacity = 0
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.Opacity = 0
                    CreatePic3.WindowState = FormWindowState.Minimized
                    CreatePic3.Opacity = 0
                    CreatePic6.WindowState = FormWindowState.Minimized
                    CreatePic7.WindowState = FormWindowState.Minimized

                    CreatePic8.WindowState = FormWindowState.Minimized

                Catch

                End Try

            ElseIf roll = 9 Then

                ' Same as roll 4: PLAYLISTCOLOR is brought up and the five other rotating windows
                ' are minimized.
                Try
                    PLAYLISTCOLOR.WindowState = FormWindowState.Maximized

                    For i As Double = 0 To 1 + 0.1 Step 0.1
                        PLAYLISTCOLOR.Opacity = i
                        PLAYLISTCOLOR.Refresh()
                        Threading.Thread.Sleep(50)
                    Next

                    CreatePic3.WindowState = FormWindowState.Minimized
                    CreatePic3.Opacity = 0
                    CreatePic2.WindowState = FormWindowState.Minimized
                    CreatePic2.Opacity = 0
                    CreatePic17.WindowState = FormWindowState.Minimized
                    CreatePic17.Opacity = 0
                    CreatePic5.WindowState = FormWindowState.Minimized
                    CreatePic5.Opacity = 0
                    CreatePic6.WindowState = FormWindowState.Minimized
                    CreatePic7.WindowState = FormWindowState.Minimized

                    CreatePic8.WindowState = FormWindowState.Minimized

                Catch

                End Try

            ElseIf roll = 10 Then

                ' CreatePic3 again, at 50 ms, matching roll 1.
                Try
                    CreatePic3.WindowState = FormWindowState.Maximized

                    For i As Double = 0 To 1 + 0.1 Step 0.1
                        CreatePic3.Opacity = i
                        CreatePic3.Refresh()
                        Threading.Thread.Sleep(50)
                    Next

                    CreatePic2.WindowState = FormWindowState.Minimized
                    CreatePic2.Opacity = 0
                    CreatePic17.WindowState = FormWindowState.Minimized
                    CreatePic17.Opacity = 0
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.Opacity = 0
                    CreatePic5.WindowState = FormWindowState.Minimized
                    CreatePic5.Opacity = 0
                    CreatePic6.WindowState = FormWindowState.Minimized
                    CreatePic7.WindowState = FormWindowState.Minimized

                    CreatePic8.WindowState = FormWindowState.Minimized

                Catch

                End Try

            ElseIf roll = 11 Then

                ' CreatePic2 at 50 ms, the fourth roll value that picks this window.
                Try
                    CreatePic2.WindowState = FormWindowState.Maximized

                    For i As Double = 0 To 1 + 0.1 Step 0.1
                        CreatePic2.Opacity = i
                        CreatePic2.Refresh()

                        Threading.Thread.Sleep(50)
                    Next

                    CreatePic3.WindowState = FormWindowState.Minimized
                    CreatePic3.Opacity = 0
                    CreatePic5.WindowState = FormWindowState.Minimized
                    CreatePic5.Opacity = 0
                    CreatePic17.WindowState = FormWindowState.Minimized
                    CreatePic17.Opacity = 0
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.Opacity = 0
                    CreatePic6.WindowState = FormWindowState.Minimized
                    CreatePic7.WindowState = FormWindowState.Minimized

                    CreatePic8.WindowState = FormWindowState.Minimized

                Catch

                End Try

            ElseIf roll = 12 Then

                ' CreatePic3 at 50 ms, the third roll value that picks this window.
                Try
                    CreatePic3.WindowState = FormWindowState.Maximized

                    For i As Double = 0 To 1 + 0.1 Step 0.1
                        CreatePic3.Opacity = i
                        CreatePic3.Refresh()

                        Threading.Thread.Sleep(50)
                    Next

                    CreatePic5.WindowState = FormWindowState.Minimized
                    CreatePic5.Opacity = 0
                    CreatePic2.WindowState = FormWindowState.Minimized
                    CreatePic2.Opacity = 0
                    CreatePic17.WindowState = FormWindowState.Minimized
                    CreatePic17.Opacity = 0
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.Opacity = 0
                    CreatePic6.WindowState = FormWindowState.Minimized
                    CreatePic7.WindowState = FormWindowState.Minimized

                    CreatePic8.WindowState = FormWindowState.Minimized

                Catch

                End Try

            ElseIf roll = 13 Then

                Try
                    CreatePic2.WindowState = FormWindowState.Maximized

                    For i As Double = 0 To 1 + 0.1 Step 0.1
                        CreatePic2.Opacity = i
                        CreatePic2.Refresh()

                        Threading.Thread.Sleep(50)
                    Next

                    CreatePic5.WindowState = FormWindowState.Minimized
                    CreatePic5.Opacity = 0
                    CreatePic17.WindowState = FormWindowState.Minimized
                    CreatePic17.Opacity = 0
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.Opacity = 0
                    CreatePic3.WindowState = FormWindowState.Minimized
                    CreatePic3.Opacity = 0
                    CreatePic6.WindowState = FormWindowState.Minimized
                    CreatePic7.WindowState = FormWindowState.Minimized

                    CreatePic8.WindowState = FormWindowState.Minimized

                Catch

                End Try

            End If


        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Switches between the solo picture set and the full layout. The checked branch shows one
    ''' group of windows and hides another. The unchecked branch restores window states and shows
    ''' both groups.
    ''' </summary>
    Private Sub PictureSolo_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles PictureSolo.CheckedChanged
        Try

            If PictureSolo.Checked = True Then

                CreatePic16.Visible = True
                ' Opacity is set to 30 on each solo window as it is made visible.
                CreatePic16.Opacity = 30

                CreatePic15.Visible = True
                CreatePic15.Opacity = 30

                CreatePic14.Visible = True
                CreatePic14.Opacity = 30

                CreatePic13.Visible = True
                CreatePic13.Opacity = 30

                CreatePic9.Visible = True
                CreatePic9.Opacity = 30

                CreatePic1.Visible = True
                CreatePic1.Opacity = 30

                ' Hides the player, the rotating windows and the other controls so only the solo
                ' set stays on screen. Timer7 is not stopped here, so its ticks keep changing the
                ' state and opacity of the rotating windows while they are hidden.
                CreatePic4.Visible = False
                CPlayer.Visible = False
                CreatePic2.Visible = False
                CreatePic3.Visible = False
                CreatePic17.Visible = False
                PLAYLISTCOLOR.Visible = False
                CreateText16.Visible = False
                CreatePic12.Visible = False
                CreatePic5.Visible = False
                CreatePic6.Visible = False
                CreatePic7.Visible = False


                ' Timer8 runs only while PictureSolo is checked and is stopped first in the other
                ' branch.
                Timer8.Enabled = True

            Else

                ' Stopping Timer8 before the windows are restored keeps its ticks from changing
                ' them during the restore.
                Timer8.Enabled = False


                Try
                    ' The solo windows are set back to Normal but not hidden, so after unchecking
                    ' they remain visible alongside the restored layout.
                    CreatePic16.WindowState = FormWindowState.Normal
                    CreatePic15.WindowState = FormWindowState.Normal
                    CreatePic14.WindowState = FormWindowState.Normal
                    CreatePic13.WindowState = FormWindowState.Normal
                    CreatePic9.WindowState = FormWindowState.Normal

                    ' CreatePic5 through CreatePic8 are returned to Normal because the Timer7
                    ' rotation may have left them minimized.
                    CreatePic5.WindowState = FormWindowState.Normal
                    CreatePic6.WindowState = FormWindowState.Normal
                    CreatePic7.WindowState = FormWindowState.Normal
                    CreatePic8.WindowState = FormWindowState.Normal

                    ' Makes the controls hidden by the checked branch visible again. CreatePic8 is
                    ' also shown here even though the checked branch does not hide it.
                    CreatePic12.Visible = True

                    CreatePic4.Visible = True
                    CPlayer.Visible = True
                    CreatePic2.Visible = True
                    CreatePic3.Visible = True
                    CreatePic17.Visible = True
                    PLAYLISTCOLOR.Visible = True
                    CreateText16.Visible = True

                    CreatePic5.Visible = True
                    CreatePic6.Visible = True
                    CreatePic7.Visible = True
                    CreatePic8.Visible = True

                    ' CreatePic1 is handled last. If an earlier line throws, the inner Catch skips
                    ' this and every remaining step.
                    CreatePic1.Visible = True
                    CreatePic1.WindowState = FormWindowState.Normal
                Catch
                End Try

            End If

        Catch ex As Exception

        End Try
    End Sub
End Class
