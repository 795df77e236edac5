' Rotates a set of full-screen display windows on a timer, and answers clicks on several timing
' controls with a fixed notice. On each tick, Timer14_Tick rereads its own interval from the
' VideoTimng text. It then shows or hides CreatePic18 according to the HideWOrld check box and
' draws a number that picks one window to bring forward. The chosen window is maximized and, in
' most branches, faded in; only then are the other windows minimized and made transparent. The
' windows are shared form instances, touched here only through WindowState, Opacity and Refresh,
' so what shows on screen is whatever the latest tick left behind. Each timing-control click
' handler changes no value and only shows the same modal message box.
Partial Public Class PelneliaSelect
    Inherits System.Windows.Forms.Form

    Private Sub Timer14_Tick(sender As Object, e As EventArgs) Handles Timer14.Tick
        Try
            ' The interval is recomputed on every tick, so a new number in VideoTimng takes effect
            ' from the next tick on. The text is converted to a number implicitly, so "5" gives 5
            ' * 1000 = 5000 ms. Text that cannot be converted throws here, the outer Catch
            ' swallows it, and that whole tick is skipped, including the window switch.
            Timer14.Interval = (VideoTimng.Text * 1000)
            ' This runs before the random pick, so CreatePic18 and its CreatePictureBox1 follow
            ' the check box on every tick, whichever window is chosen below.
            If HideWOrld.CheckState = CheckState.Checked Then
                CreatePic18.Visible = False
                CreatePic18.CreatePictureBox1.Visible = False
            Else
                CreatePic18.Visible = True
                CreatePic18.CreatePictureBox1.Visible = True
            End If
            ' A new Random is made on each tick and seeded from a Guid. No sequence carries over
            ' between ticks.
            Dim rnd As New Random(Guid.NewGuid().GetHashCode())
            Dim x As Integer
            ' Random.Next treats its upper bound as exclusive, so x takes a value from 1 through
            ' 14. Counting the branches, CreatePic17 comes up for 4 of those values (3, 5, 11, 13)
            ' and CreatePic3 for 3 (2, 8, 10). CreatePic8, CreatePic5 and PLAYLISTCOLOR come up
            ' for 2 each, and CreatePic2 for 1 (12).
            x = rnd.Next(1, 15)
            ' Values 1 and 14 have no fade: CreatePic8 is maximized at once, and the five other
            ' windows are minimized with their Opacity set to 0.
            If x = 1 Then
                ' Each branch has its own empty Catch. If one window call throws, the rest of that
                ' branch is skipped and the tick still ends without an error reaching the timer.
                Try
                    CreatePic8.WindowState = FormWindowState.Maximized
                    CreatePic2.WindowState = FormWindowState.Minimized
                    CreatePic2.Opacity = 0
                    CreatePic17.WindowState = FormWindowState.Minimized
                    CreatePic17.Opacity = 0
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.Opacity = 0
                    CreatePic5.WindowState = FormWindowState.Minimized
                    CreatePic5.Opacity = 0
                    CreatePic3.WindowState = FormWindowState.Minimized
                    CreatePic3.Opacity = 0
                Catch
                End Try
            ElseIf x = 2 Then
                ' Every fading branch keeps the same order: maximize the chosen window, raise its
                ' opacity step by step, then minimize the others. The new window is therefore
                ' already opaque over the old one before the old one goes away.
                Try
                    CreatePic3.WindowState = FormWindowState.Maximized
                    ' With a Double counter, k runs 0, 0.1, 0.2 and so on up to the 1.1 limit,
                    ' about a dozen steps. At 75 ms a step, this fade holds the handler for
                    ' roughly 0.9 s.
                    For k As Double = 0 To 1.1 Step 0.1
                        CreatePic3.Opacity = k
                        ' Refresh repaints the window at each step. The Sleep that follows pauses
                        ' the thread running this handler, so nothing else queued on that thread
                        ' runs until the fade loop ends.
                        CreatePic3.Refresh()
                        Threading.Thread.Sleep(75)
                    Next
                    ' Opacity is set to 0 alongside each minimize, so every window waiting for a
                    ' later tick starts its own fade from fully transparent.
                    CreatePic5.WindowState = FormWindowState.Minimized
                    CreatePic5.Opacity = 0
                    CreatePic17.WindowState = FormWindowState.Minimized
                    CreatePic17.Opacity = 0
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.Opacity = 0
                    CreatePic2.WindowState = FormWindowState.Minimized
                    CreatePic2.Opacity = 0
                    ' CreatePic8 is only minimized here, with its Opacity left as it was; branches
                    ' 1 and 14 also maximize it without setting Opacity.
                    CreatePic8.WindowState = FormWindowState.Minimized
                Catch
                End Try
            ElseIf x = 3 Then
                Try
                    ' This branch is the same as the x = 2 pattern, but for CreatePic17 with a 50
                    ' ms step, so the fade takes about 0.6 s.
                    CreatePic17.WindowState = FormWindowState.Maximized
                    For k As Double = 0 To 1.1 Step 0.1
                        CreatePic17.Opacity = k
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
                    CreatePic8.WindowState = FormWindowState.Minimized
                Catch
                End Try
            ElseIf x = 4 Then
                Try
                    ' This fades PLAYLISTCOLOR in at 50 ms a step and then hides the five other
                    ' windows; x = 9 repeats exactly these steps.
                    PLAYLISTCOLOR.WindowState = FormWindowState.Maximized
                    For k As Double = 0 To 1.1 Step 0.1
                        PLAYLISTCOLOR.Opacity = k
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
                    CreatePic8.WindowState = FormWindowState.Minimized
                Catch
                End Try
            ElseIf x = 5 Then
                Try
                    ' Same window and delay as the x = 3 branch, which gives CreatePic17 a second
                    ' value out of the 14.
                    CreatePic17.WindowState = FormWindowState.Maximized
                    For k As Double = 0 To 1.1 Step 0.1
                        CreatePic17.Opacity = k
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
                    CreatePic8.WindowState = FormWindowState.Minimized
                Catch
                End Try
            ElseIf x = 6 Then
                Try
                    ' This fades CreatePic5 at 75 ms a step; x = 7 repeats it with the other
                    ' windows hidden in a different order. The order makes no visible difference,
                    ' since all of them are minimized within the same tick.
                    CreatePic5.WindowState = FormWindowState.Maximized
                    For k As Double = 0 To 1.1 Step 0.1
                        CreatePic5.Opacity = k
                        CreatePic5.Refresh()
                        Threading.Thread.Sleep(75)
                    Next
                    CreatePic3.WindowState = FormWindowState.Minimized
                    CreatePic3.Opacity = 0
                    CreatePic2.WindowState = FormWindowState.Minimized
                    CreatePic2.Opacity = 0
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.Opacity = 0
                    CreatePic17.WindowState = FormWindowState.Minimized
                    CreatePic17.Opacity = 0
                    CreatePic8.WindowState = FormWindowState.Minimized
                Catch
                End Try
            ElseIf x = 7 Then
                Try
                    ' Same as the x = 6 branch, so CreatePic5 is chosen for two values.
                    CreatePic5.WindowState = FormWindowState.Maximized
                    For k As Double = 0 To 1.1 Step 0.1
                        CreatePic5.Opacity = k
                        CreatePic5.Refresh()
                        Threading.Thread.Sleep(75)
                    Next
                    CreatePic3.WindowState = FormWindowState.Minimized
                    CreatePic3.Opacity = 0
                    CreatePic17.WindowState = FormWindowState.Minimized
                    CreatePic17.Opacity = 0
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.Opacity = 0
                    CreatePic2.WindowState = FormWindowState.Minimized
                    CreatePic2.Opacity = 0
                    CreatePic8.WindowState = FormWindowState.Minimized
                Catch
                End Try
            ElseIf x = 8 Then
                Try
                    ' This is the quickest fade: at 25 ms a step, CreatePic3 goes from transparent
                    ' to opaque in about 0.3 s.
                    CreatePic3.WindowState = FormWindowState.Maximized
                    For k As Double = 0 To 1.1 Step 0.1
                        CreatePic3.Opacity = k
                        CreatePic3.Refresh()
                        Threading.Thread.Sleep(25)
                    Next
                    CreatePic2.WindowState = FormWindowState.Minimized
                    CreatePic2.Opacity = 0
                    CreatePic17.WindowState = FormWindowState.Minimized
                    CreatePic17.Opacity = 0
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.Opacity = 0
                    CreatePic5.WindowState = FormWindowState.Minimized
                    CreatePic5.Opacity = 0
                    CreatePic8.WindowState = FormWindowState.Minimized
                Catch
                End Try
            ElseIf x = 9 Then
                Try
                    ' Same window and delay as the x = 4 branch.
                    PLAYLISTCOLOR.WindowState = FormWindowState.Maximized
                    For k As Double = 0 To 1.1 Step 0.1
                        PLAYLISTCOLOR.Opacity = k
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
                    CreatePic8.WindowState = FormWindowState.Minimized
                Catch
                End Try
            ElseIf x = 10 Then
                Try
                    ' This repeats the x = 2 branch at the same 75 ms step, giving CreatePic3 its
                    ' third value.
                    CreatePic3.WindowState = FormWindowState.Maximized
                    For k As Double = 0 To 1.1 Step 0.1
                        CreatePic3.Opacity = k
                        CreatePic3.Refresh()
                        Threading.Thread.Sleep(75)
                    Next
                    CreatePic2.WindowState = FormWindowState.Minimized
                    CreatePic2.Opacity = 0
                    CreatePic17.WindowState = FormWindowState.Minimized
                    CreatePic17.Opacity = 0
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.Opacity = 0
                    CreatePic5.WindowState = FormWindowState.Minimized
                    CreatePic5.Opacity = 0
                    CreatePic8.WindowState = FormWindowState.Minimized
                Catch
                End Try
            ElseIf x = 11 Then
                Try
                    ' This fades CreatePic17 with a 40 ms step, about 0.5 s in all, which sits
                    ' between the 25 ms and 50 ms branches.
                    CreatePic17.WindowState = FormWindowState.Maximized
                    For k As Double = 0 To 1.1 Step 0.1
                        CreatePic17.Opacity = k
                        CreatePic17.Refresh()
                        Threading.Thread.Sleep(40)
                    Next
                    CreatePic3.WindowState = FormWindowState.Minimized
                    CreatePic3.Opacity = 0
                    CreatePic2.WindowState = FormWindowState.Minimized
                    CreatePic2.Opacity = 0
                    CreatePic5.WindowState = FormWindowState.Minimized
                    CreatePic5.Opacity = 0
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.Opacity = 0
                    CreatePic8.WindowState = FormWindowState.Minimized
                Catch
                End Try
            ElseIf x = 12 Then
                Try
                    ' The only reachable branch for CreatePic2, faded at 50 ms a step.
                    CreatePic2.WindowState = FormWindowState.Maximized
                    For k As Double = 0 To 1.1 Step 0.1
                        CreatePic2.Opacity = k
                        CreatePic2.Refresh()
                        Threading.Thread.Sleep(50)
                    Next
                    CreatePic5.WindowState = FormWindowState.Minimized
                    CreatePic5.Opacity = 0
                    CreatePic17.WindowState = FormWindowState.Minimized
                    CreatePic17.Opacity = 0
                    CreatePic3.WindowState = FormWindowState.Minimized
                    CreatePic3.Opacity = 0
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.Opacity = 0
                    CreatePic8.WindowState = FormWindowState.Minimized
                Catch
                End Try
            ElseIf x = 13 Then
                Try
                    ' This fades CreatePic17 with the slower 75 ms step, so the same window can
                    ' arrive at three different fade speeds depending on the draw.
                    CreatePic17.WindowState = FormWindowState.Maximized
                    For k As Double = 0 To 1.1 Step 0.1
                        CreatePic17.Opacity = k
                        CreatePic17.Refresh()
                        Threading.Thread.Sleep(75)
                    Next
                    CreatePic2.WindowState = FormWindowState.Minimized
                    CreatePic2.Opacity = 0
                    CreatePic3.WindowState = FormWindowState.Minimized
                    CreatePic3.Opacity = 0
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.Opacity = 0
                    CreatePic5.WindowState = FormWindowState.Minimized
                    CreatePic5.Opacity = 0
                    CreatePic8.WindowState = FormWindowState.Minimized
                Catch
                End Try
            ElseIf x = 14 Then
                Try
                    ' Same steps as the x = 1 branch: CreatePic8 is maximized with no fade loop,
                    ' and the rest are hidden.
                    CreatePic8.WindowState = FormWindowState.Maximized
                    CreatePic3.WindowState = FormWindowState.Minimized
                    CreatePic3.Opacity = 0
                    CreatePic2.WindowState = FormWindowState.Minimized
                    CreatePic2.Opacity = 0
                    CreatePic17.WindowState = FormWindowState.Minimized
                    CreatePic17.Opacity = 0
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.Opacity = 0
                    CreatePic5.WindowState = FormWindowState.Minimized
                    CreatePic5.Opacity = 0
                Catch
                End Try
            ElseIf x = 15 Then
                Try
                    ' The same steps as the x = 12 branch, fading CreatePic2 at 50 ms a step.
                    CreatePic2.WindowState = FormWindowState.Maximized
                    For k As Double = 0 To 1.1 Step 0.1
                        CreatePic2.Opacity = k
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
                    CreatePic8.WindowState = FormWindowState.Minimized
                Catch
                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Clicking the box only shows the notice. The interval that Timer14_Tick reads on each tick
    ''' still comes from whatever text VideoTimng holds.
    ''' </summary>
    Private Sub VideoTimng_Click(sender As Object, e As EventArgs) Handles VideoTimng.Click
        Try
            ' ApplicationModal holds input to this application's windows until the message box is
            ' closed.
            MsgBox("This Setting is available in our Paid Version." & vbCr & vbCr & "Please purchase the [ PELNELIA PROFESSIONAL ]" & vbCr & "Paid Version at: [ www.photo-vendor.example ]", MsgBoxStyle.ApplicationModal)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same notice as VideoTimng_Click; the click changes no setting.
    ''' </summary>
    Private Sub VolumeSliderTime_Click(sender As Object, e As EventArgs) Handles VolumeSliderTime.Click
        Try
            MsgBox("This Setting is available in our Paid Version." & vbCr & vbCr & "Please purchase the [ PELNELIA PROFESSIONAL ]" & vbCr & "Paid Version at: [ www.photo-vendor.example ]", MsgBoxStyle.ApplicationModal)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same notice; UserTime's value is not read or changed here.
    ''' </summary>
    Private Sub UserTime_Click(sender As Object, e As EventArgs) Handles UserTime.Click
        Try
            MsgBox("This Setting is available in our Paid Version." & vbCr & vbCr & "Please purchase the [ PELNELIA PROFESSIONAL ]" & vbCr & "Paid Version at: [ www.photo-vendor.example ]", MsgBoxStyle.ApplicationModal)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same notice; nothing else in this handler touches ToggleTime.
    ''' </summary>
    Private Sub ToggleTime_Click(sender As Object, e As EventArgs) Handles ToggleTime.Click
        Try
            MsgBox("This Setting is available in our Paid Version." & vbCr & vbCr & "Please purchase the [ PELNELIA PROFESSIONAL ]" & vbCr & "Paid Version at: [ www.photo-vendor.example ]", MsgBoxStyle.ApplicationModal)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same notice; this handler leaves PictureTime's value untouched.
    ''' </summary>
    Private Sub PictureTime_Click(sender As Object, e As EventArgs) Handles PictureTime.Click
        Try
            MsgBox("This Setting is available in our Paid Version." & vbCr & vbCr & "Please purchase the [ PELNELIA PROFESSIONAL ]" & vbCr & "Paid Version at: [ www.photo-vendor.example ]", MsgBoxStyle.ApplicationModal)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The last of the six identical notice handlers. Changing the message text means editing each
    ''' of the six copies.
    ''' </summary>
    Private Sub TimedWebInp_Click(sender As Object, e As EventArgs) Handles TimedWebInp.Click
        Try
            MsgBox("This Setting is available in our Paid Version." & vbCr & vbCr & "Please purchase the [ PELNELIA PROFESSIONAL ]" & vbCr & "Paid Version at: [ www.photo-vendor.example ]", MsgBoxStyle.ApplicationModal)
        Catch ex As Exception
        End Try
    End Sub

End Class
