' Drives a rotating full-screen backdrop built from several companion windows of the
' PelneliaSelect form. On each Timer6 tick, one window is picked at random and maximized, and the
' rest of the rotation set is minimized. CreatePic8 fades in step by step, while the other windows
' switch at once. MultipleVideoView toggles between that mode and the normal layout: checking it
' hides most windows, minimizes the main form, fades CreatePic2 up as the first backdrop and
' enables Timer5, while unchecking disables Timer5 and restores the windows to Normal, visible and
' opaque. All fades use Thread.Sleep inside the handler, so the handler's thread is held until
' each fade finishes.
Imports System.Threading
Imports WMPLib
Imports Microsoft.Win32

Partial Public Class PelneliaSelect
    Inherits System.Windows.Forms.Form

#Region "Change Website Background"

    ''' <summary>
    ''' Picks the next backdrop window at random. Each choice sits in its own Try, so a failure
    ''' partway through one choice leaves the remaining windows in their previous state and the tick
    ''' still ends normally. CreatePic5 is minimized by every choice, so it never becomes the
    ''' backdrop from here.
    ''' </summary>
    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        Try

            ' VideoTimng holds seconds, so the text "5" gives 5 * 1000 = 5000 ms. The interval is
            ' reset on every tick, so an edit takes effect from the next wait. Text that VB cannot
            ' convert to a number throws here, and the outer Catch then skips the rest of this
            ' tick, including the visibility toggle and the window switch.
            Timer6.Interval = VideoTimng.Text * 1000

            ' HideWOrld controls CreatePic18 and its picture box together. While the box is
            ' unchecked, both are made visible again on every tick, so a change made to their
            ' visibility elsewhere lasts only until the next tick.
            If HideWOrld.CheckState = CheckState.Checked Then
                CreatePic18.Visible = False
                CreatePic18.CreatePictureBox1.Visible = False

            Else
                CreatePic18.Visible = True
                CreatePic18.CreatePictureBox1.Visible = True
            End If

            Dim RandomChoice As Integer

            ' A new Random is seeded from a Guid on each tick, so successive seeds differ.
            Dim rand As New Random(Guid.NewGuid().GetHashCode())

            ' The upper bound of Next is exclusive, so RandomChoice falls in 1 through 14. Several
            ' numbers lead to the same window, which weights the odds: CreatePic17 gets 4 of 14
            ' (3, 5, 12, 13), CreatePic2 and CreatePic8 get 3 each, and CreatePic3 and
            ' PLAYLISTCOLOR get 2 each.
            RandomChoice = rand.Next(1, 15)


            If RandomChoice = 1 Then

                Try

                    ' *8 *2 *17 *PLAYLISTCOLOR *3 *5

                    CreatePic8.WindowState = FormWindowState.Maximized

                    ' The fade starts at 0 and adds 0.1 per step. Repeated binary addition of 0.1
                    ' lands just under 1.1 on the eleventh addition, so the loop runs 12 times,
                    ' about 1.2 s of sleeping. Refresh repaints after each step so the change
                    ' shows even though the thread is sleeping.
                    Dim i As Double = 0
                    While i <= 1.1
                        CreatePic8.Opacity = i
                        CreatePic8.Refresh()
                        System.Threading.Thread.Sleep(100)
                        i += 0.1
                    End While

                    ' The other windows are minimized only after the fade ends, so CreatePic8
                    ' fades in over whatever backdrop was already up and no gap appears between
                    ' them.
                    CreatePic2.WindowState = FormWindowState.Minimized
                    CreatePic17.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized


                    CreatePic3.WindowState = FormWindowState.Minimized
                    CreatePic5.WindowState = FormWindowState.Minimized

                Catch
                End Try

            ElseIf RandomChoice = 2 Then

                Try

                    ' *2 *3 *17 *PLAYLISTCOLOR *5 *8

                    CreatePic2.WindowState = FormWindowState.Maximized

                    CreatePic3.WindowState = FormWindowState.Minimized
                    CreatePic17.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized

                    CreatePic5.WindowState = FormWindowState.Minimized

                    ' Zeroing the opacity matters because the fade choices maximize CreatePic8
                    ' before their loop sets its opacity to 0. If it were left opaque, it would
                    ' flash at full strength for a moment before the fade began.
                    CreatePic8.WindowState = FormWindowState.Minimized
                    CreatePic8.Opacity = 0

                Catch
                End Try

            ElseIf RandomChoice = 3 Then

                ' Choices 3, 5, 12 and 13 all bring up CreatePic17; they differ only in the order
                ' in which the other windows are minimized.
                Try

                    ' *17 *3 *2 *PLAYLISTCOLOR *5 *8

                    CreatePic17.WindowState = FormWindowState.Maximized

                    CreatePic3.WindowState = FormWindowState.Minimized

                    CreatePic2.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized

                    CreatePic5.WindowState = FormWindowState.Minimized

                    CreatePic8.WindowState = FormWindowState.Minimized
                    CreatePic8.Opacity = 0

                Catch
                End Try

            ElseIf RandomChoice = 4 Then

                ' PLAYLISTCOLOR is brought up by choices 4 and 9.
                Try

                    ' *PLAYLISTCOLOR *3 *2 *17 *5 *8

                    PLAYLISTCOLOR.WindowState = FormWindowState.Maximized

                    CreatePic3.WindowState = FormWindowState.Minimized

                    CreatePic2.WindowState = FormWindowState.Minimized
                    CreatePic17.WindowState = FormWindowState.Minimized
                    CreatePic5.WindowState = FormWindowState.Minimized

                    CreatePic8.WindowState = FormWindowState.Minimized
                    CreatePic8.Opacity = 0

                Catch
                End Try

            ElseIf RandomChoice = 5 Then

                Try

                    ' *17 *3 *2 *PLAYLISTCOLOR *5 *8

                    CreatePic17.WindowState = FormWindowState.Maximized

                    CreatePic3.WindowState = FormWindowState.Minimized

                    CreatePic2.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    CreatePic5.WindowState = FormWindowState.Minimized

                    CreatePic8.WindowState = FormWindowState.Minimized
                    CreatePic8.Opacity = 0

                Catch
                End Try

            ElseIf RandomChoice = 6 Then

                ' This is the same fade as choice 1. Choices 1, 6 and 14 are the only ones that
                ' fade, and all three use CreatePic8.
                Try

                    ' *8 *3 *2 *PLAYLISTCOLOR *17 *5

                    CreatePic8.WindowState = FormWindowState.Maximized

                    Dim i As Double = 0
                    While i <= 1.1
                        CreatePic8.Opacity = i
                        CreatePic8.Refresh()
                        System.Threading.Thread.Sleep(100)
                        i += 0.1
                    End While

                    CreatePic3.WindowState = FormWindowState.Minimized
                    CreatePic2.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    CreatePic17.WindowState = FormWindowState.Minimized
                    CreatePic5.WindowState = FormWindowState.Minimized

                Catch
                End Try

            ElseIf RandomChoice = 7 Then

                Try

                    ' *2 *3 *17 *PLAYLISTCOLOR *5 *8

                    CreatePic2.WindowState = FormWindowState.Maximized

                    CreatePic3.WindowState = FormWindowState.Minimized
                    CreatePic17.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    CreatePic5.WindowState = FormWindowState.Minimized

                    CreatePic8.WindowState = FormWindowState.Minimized
                    CreatePic8.Opacity = 0

                Catch
                End Try

            ElseIf RandomChoice = 8 Then

                ' CreatePic3 is brought up by choices 8 and 10.
                Try

                    ' *3 *2 *17 *PLAYLISTCOLOR *5 *8

                    CreatePic3.WindowState = FormWindowState.Maximized

                    CreatePic2.WindowState = FormWindowState.Minimized
                    CreatePic17.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    CreatePic5.WindowState = FormWindowState.Minimized

                    CreatePic8.WindowState = FormWindowState.Minimized
                    CreatePic8.Opacity = 0

                Catch
                End Try

            ElseIf RandomChoice = 9 Then

                Try

                    ' *PLAYLISTCOLOR *3 *2 *17 *5 *8

                    PLAYLISTCOLOR.WindowState = FormWindowState.Maximized

                    CreatePic3.WindowState = FormWindowState.Minimized
                    CreatePic2.WindowState = FormWindowState.Minimized
                    CreatePic17.WindowState = FormWindowState.Minimized
                    CreatePic5.WindowState = FormWindowState.Minimized
                    CreatePic8.WindowState = FormWindowState.Minimized
                    CreatePic8.Opacity = 0

                Catch
                End Try

            ElseIf RandomChoice = 10 Then

                Try

                    ' *3 *2 *17 *PLAYLISTCOLOR *5 *8

                    CreatePic3.WindowState = FormWindowState.Maximized


                    CreatePic2.WindowState = FormWindowState.Minimized
                    CreatePic17.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    CreatePic5.WindowState = FormWindowState.Minimized
                    CreatePic8.WindowState = FormWindowState.Minimized
                    CreatePic8.Opacity = 0

                Catch
                End Try

            ElseIf RandomChoice = 11 Then

                Try

                    ' *2 *3 *17 *PLAYLISTCOLOR *5 *8

                    CreatePic2.WindowState = FormWindowState.Maximized

                    CreatePic3.WindowState = FormWindowState.Minimized
                    CreatePic17.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    CreatePic5.WindowState = FormWindowState.Minimized
                    CreatePic8.WindowState = FormWindowState.Minimized
                    CreatePic8.Opacity = 0

                Catch
                End Try

            ElseIf RandomChoice = 12 Then

                Try

                    ' *17 *3 *2 *PLAYLISTCOLOR *5 *8

                    CreatePic17.WindowState = FormWindowState.Maximized


                    CreatePic2.WindowState = FormWindowState.Minimized
                    CreatePic3.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    CreatePic5.WindowState = FormWindowState.Minimized
                    CreatePic8.WindowState = FormWindowState.Minimized
                    CreatePic8.Opacity = 0

                Catch
                End Try

            ElseIf RandomChoice = 13 Then

                Try

                    ' *17 *2 *3 *PLAYLISTCOLOR *5 *8

                    CreatePic17.WindowState = FormWindowState.Maximized

                    CreatePic2.WindowState = FormWindowState.Minimized
                    CreatePic3.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    CreatePic5.WindowState = FormWindowState.Minimized
                    CreatePic8.WindowState = FormWindowState.Minimized
                    CreatePic8.Opacity = 0

                Catch
                End Try

            ElseIf RandomChoice = 14 Then

                ' This is the third CreatePic8 fade; like choices 1 and 6, it leaves CreatePic8's
                ' opacity where the loop ended.
                Try

                    ' *8 *2 *17 *PLAYLISTCOLOR *3 *5

                    CreatePic8.WindowState = FormWindowState.Maximized

                    Dim i As Double = 0
                    While i <= 1.1
                        CreatePic8.Opacity = i
                        CreatePic8.Refresh()
                        System.Threading.Thread.Sleep(100)
                        i += 0.1
                    End While

                    CreatePic3.WindowState = FormWindowState.Minimized
                    CreatePic2.WindowState = FormWindowState.Minimized
                    CreatePic17.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    CreatePic5.WindowState = FormWindowState.Minimized

                Catch
                End Try

            ElseIf RandomChoice = 15 Then

                Try

                    ' *2 *3 *17 *PLAYLISTCOLOR *5 *8

                    CreatePic2.WindowState = FormWindowState.Maximized
                    CreatePic3.WindowState = FormWindowState.Minimized
                    CreatePic17.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    CreatePic5.WindowState = FormWindowState.Minimized
                    CreatePic8.WindowState = FormWindowState.Minimized
                    CreatePic8.Opacity = 0

                Catch
                End Try

            End If

        Catch ex As Exception
            ' ** ERROR **
        End Try
    End Sub

    ''' <summary>
    ''' Follows the checkbox state: checked enters the multiple-video mode and unchecked restores
    ''' the normal layout. The handler runs on every change of Checked, including changes made by
    ''' code.
    ''' </summary>
    Private Sub MultipleVideoView_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MultipleVideoView.CheckedChanged
        Try

            If MultipleVideoView.Checked Then


                ' The main form and CreatePic18 are minimized and the other panels hidden. This
                ' leaves CreatePic2, CreatePic3, CreatePic17 and PLAYLISTCOLOR as the windows that
                ' stay in play.
                Me.WindowState = FormWindowState.Minimized

                CreatePic18.WindowState = FormWindowState.Minimized
                CreatePic1.Visible = False
                CreatePic4.Visible = False
                CreatePic5.Visible = False
                CreatePic6.Visible = False
                CreatePic7.Visible = False
                CreatePic8.Visible = False
                CreatePic9.Visible = False
                CreatePic16.Visible = False
                CreatePic15.Visible = False
                CreatePic14.Visible = False
                CreatePic13.Visible = False
                CreateText16.Visible = False
                CPlayer.Visible = False
                CreatePic12.Visible = False

                CreatePic3.WindowState = FormWindowState.Minimized
                CreatePic17.WindowState = FormWindowState.Minimized
                PLAYLISTCOLOR.WindowState = FormWindowState.Minimized


                Dim secElapsed As Integer

                ' If CreatePic2 is already the full-screen backdrop, it fades out. secElapsed goes
                ' 90, 80 ... 10, and VB's / divides as Double, so 90 / 100 is 0.9. The opacity
                ' therefore steps from 0.9 down to 0.1 over nine 50 ms pauses, about 0.45 s. The
                ' window stays maximized at 0.1 afterwards.
                If CreatePic2.WindowState = FormWindowState.Maximized Then
                    For secElapsed = 90 To 10 Step -10
                        CreatePic2.Opacity = secElapsed / 100
                        CreatePic2.Refresh()

                        CreatePic2.Opacity = secElapsed / 100
                        CreatePic2.Refresh()

                        Threading.Thread.Sleep(50)

                    Next
                Else
                    ' Otherwise CreatePic2 is minimized and made transparent, so the fade-in below
                    ' starts from nothing.
                    CreatePic2.WindowState = FormWindowState.Minimized
                    CreatePic2.Opacity = 0
                End If

                ' The handler holds its thread here for five seconds before CreatePic2 comes back.
                Thread.Sleep(5000)

                CreatePic2.WindowState = FormWindowState.Maximized

                ' This is the same 12-step, roughly 1.2 s fade used in Timer6_Tick, and it leaves
                ' CreatePic2 maximized.
                Dim i As Double = 0
                While i <= 1.1


                    CreatePic2.Opacity = i
                    CreatePic2.Refresh()
                    Threading.Thread.Sleep(100)
                    i += 0.1
                End While

                CreatePic2.Opacity = 100
                ' The four rotation windows are made visible here, after being hidden or minimized
                ' above, so they can be maximized later.
                CreatePic2.Visible = True
                CreatePic3.Visible = True
                CreatePic17.Visible = True
                PLAYLISTCOLOR.Visible = True

                ' Timer5 is enabled only after the first backdrop has fully faded in. Unchecking
                ' disables it before any window is touched.
                Timer5.Enabled = True

            Else
                Timer5.Enabled = False

                ' This inner Try keeps a restore failure from reaching the outer handler. Because
                ' the Catch is empty and sits after all the statements, a failing line also skips
                ' every restore that follows it.
                Try

                    CreatePic16.WindowState = FormWindowState.Normal
                    CreatePic15.WindowState = FormWindowState.Normal
                    CreatePic14.WindowState = FormWindowState.Normal
                    CreatePic13.WindowState = FormWindowState.Normal
                    CreatePic17.WindowState = FormWindowState.Normal
                    CreatePic2.WindowState = FormWindowState.Normal
                    CreatePic3.WindowState = FormWindowState.Normal

                    CreateText16.WindowState = FormWindowState.Normal
                    CreatePic18.WindowState = FormWindowState.Normal
                    CreatePic5.WindowState = FormWindowState.Normal
                    CreatePic6.WindowState = FormWindowState.Normal
                    CreatePic7.WindowState = FormWindowState.Normal
                    CreatePic8.WindowState = FormWindowState.Normal
                    CreatePic1.WindowState = FormWindowState.Normal
                    CreatePic4.WindowState = FormWindowState.Normal

                    PLAYLISTCOLOR.WindowState = FormWindowState.Normal

                    CreatePic9.WindowState = FormWindowState.Normal
                    CPlayer.WindowState = FormWindowState.Normal


                    ' Visibility is restored after the window states, so each window reappears at
                    ' Normal size rather than minimized or maximized.
                    CreatePic1.Visible = True
                    CreatePic4.Visible = True
                    CreatePic5.Visible = True
                    CreatePic6.Visible = True
                    CreatePic7.Visible = True
                    CreatePic8.Visible = True
                    CreatePic9.Visible = True

                    CreateText16.Visible = True
                    CreatePic16.Visible = True
                    CreatePic15.Visible = True
                    CreatePic14.Visible = True
                    CreatePic13.Visible = True
                    CreatePic17.Visible = True
                    CPlayer.Visible = True
                    CreatePic12.Visible = True

                    ' The opacities are reset because the fades and the Timer6 choices can leave
                    ' CreatePic2 and CreatePic8 partly or fully transparent.
                    CreatePic5.Opacity = 100
                    CreatePic8.Opacity = 100
                    CreatePic2.Opacity = 100
                    CreatePic3.Opacity = 100
                    CreatePic17.Opacity = 100
                    PLAYLISTCOLOR.Opacity = 100

                Catch
                End Try
            End If

        Catch ex As Exception
            ' ** ERROR **
        End Try
    End Sub

#End Region

End Class
