' Rotates a group of full-screen display forms and switches the desk into or out of a web-preview
' mode by driving other forms' WindowState, Visible and Opacity. A timer tick picks one of five
' forms (CreatePic2, CreatePic3, CreatePic17, PLAYLISTCOLOR, CreatePic8), maximizes it and
' minimizes the other four, fading CreatePic8 in when it is the one chosen. The checkbox handler
' either hides and minimizes every display form, including this one, then fades CreatePic5 in
' alone, or fades CreatePic5 back in and restores every form to Normal and visible. Both handlers
' run on the UI thread and pause it with Thread.Sleep, so each fade holds up other UI work until
' it ends. Any exception is swallowed, which can leave the forms half switched.
Imports WMPLib

Partial Public Class PelneliaSelect
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each tick first resets its own period, then shows or hides CreatePic18 from the checkbox,
    ''' then draws a branch number and applies that branch's arrangement.
    ''' </summary>
    Private Sub Timer13_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer13.Tick
        Try
            ' VideoTimng holds seconds as text and is converted implicitly, so "5" gives 5000 ms.
            ' Non-numeric text, or a value that makes the interval less than 1, throws here. The
            ' outer Catch then skips the rest of this tick, but the timer keeps its previous
            ' interval.
            Timer13.Interval = (VideoTimng.Text * 1000)
            ' CreatePictureBox1 is set together with its form, so the two always end the tick with
            ' the same visibility.
            If HideWOrld.CheckState = CheckState.Checked Then
                CreatePic18.Visible = False
                CreatePic18.CreatePictureBox1.Visible = False
            Else
                CreatePic18.Visible = True
                CreatePic18.CreatePictureBox1.Visible = True
            End If
            Dim anyInteger0 As Integer
            ' The seed is taken from a fresh Guid's hash, so instances created in quick succession
            ' on every tick do not repeat the same sequence, as they could with a time-based seed.
            Dim rndFunc0 As New Random(Guid.NewGuid().GetHashCode())
            ' The upper bound of Next is exclusive, so the result is 1 to 14. Counting branches,
            ' CreatePic8 wins 4 of 14 (1, 6, 11, 14), CreatePic2 and CreatePic17 each 3 of 14, and
            ' PLAYLISTCOLOR and CreatePic3 each 2 of 14.
            anyInteger0 = rndFunc0.Next(1, 15)

            ' Every fade branch maximizes CreatePic8 before fading it and only then minimizes the
            ' others. The new view therefore covers the old one before it goes.
            If anyInteger0 = 1 Then
                Try
                    CreatePic8.WindowState = FormWindowState.Maximized
                    ' The opacity steps by 0.1 from 0, and the loop ends once the counter passes
                    ' 1.1. That gives about a dozen 75 ms steps, close to one second, and Refresh
                    ' makes each step paint before the Sleep.
                    Dim iCounter_no = 0.0
                    Do
                        CreatePic8.Opacity = iCounter_no
                        CreatePic8.Refresh()
                        Threading.Thread.Sleep(75)
                        iCounter_no = iCounter_no + 0.1
                    Loop Until iCounter_no > 1.1
                    ' Each branch has its own Try, so a failure partway through leaves any forms
                    ' not yet reached in the state the previous tick gave them.
                    CreatePic2.WindowState = FormWindowState.Minimized
                    CreatePic17.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    CreatePic3.WindowState = FormWindowState.Minimized
                Catch
                End Try
            ElseIf anyInteger0 = 2 Then
                Try
                    ' In every non-fade branch CreatePic8's opacity is reset to 0 after it is
                    ' minimized. The next time CreatePic8 is chosen, its fade then starts from
                    ' fully transparent.
                    CreatePic2.WindowState = FormWindowState.Maximized
                    CreatePic3.WindowState = FormWindowState.Minimized
                    CreatePic17.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    CreatePic8.WindowState = FormWindowState.Minimized
                    CreatePic8.Opacity = 0
                Catch
                End Try
            ElseIf anyInteger0 = 3 Then
                Try
                    CreatePic17.WindowState = FormWindowState.Maximized
                    CreatePic3.WindowState = FormWindowState.Minimized
                    CreatePic2.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    CreatePic8.WindowState = FormWindowState.Minimized
                    CreatePic8.Opacity = 0
                Catch
                End Try
            ElseIf anyInteger0 = 4 Then
                Try
                    PLAYLISTCOLOR.WindowState = FormWindowState.Maximized
                    CreatePic3.WindowState = FormWindowState.Minimized
                    CreatePic2.WindowState = FormWindowState.Minimized
                    CreatePic17.WindowState = FormWindowState.Minimized
                    CreatePic8.WindowState = FormWindowState.Minimized
                    CreatePic8.Opacity = 0
                Catch
                End Try
            ElseIf anyInteger0 = 5 Then
                Try
                    CreatePic17.WindowState = FormWindowState.Maximized
                    CreatePic3.WindowState = FormWindowState.Minimized
                    CreatePic2.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    CreatePic8.WindowState = FormWindowState.Minimized
                    CreatePic8.Opacity = 0
                Catch
                End Try
            ElseIf anyInteger0 = 6 Then
                Try
                    ' Same fade-in arrangement as branch 1. It differs only in the order the other
                    ' four forms are minimized, which has no effect on the end state.
                    CreatePic8.WindowState = FormWindowState.Maximized
                    Dim iCounter_no = 0.0
                    Do
                        CreatePic8.Opacity = iCounter_no
                        CreatePic8.Refresh()
                        Threading.Thread.Sleep(75)
                        iCounter_no = iCounter_no + 0.1
                    Loop Until iCounter_no > 1.1
                    CreatePic3.WindowState = FormWindowState.Minimized
                    CreatePic2.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    CreatePic17.WindowState = FormWindowState.Minimized
                Catch
                End Try
            ElseIf anyInteger0 = 7 Then
                Try
                    CreatePic2.WindowState = FormWindowState.Maximized
                    CreatePic3.WindowState = FormWindowState.Minimized
                    CreatePic17.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    CreatePic8.WindowState = FormWindowState.Minimized
                    CreatePic8.Opacity = 0
                Catch
                End Try
            ElseIf anyInteger0 = 8 Then
                Try
                    CreatePic17.WindowState = FormWindowState.Maximized
                    CreatePic2.WindowState = FormWindowState.Minimized
                    CreatePic3.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    CreatePic8.WindowState = FormWindowState.Minimized
                    CreatePic8.Opacity = 0
                Catch
                End Try
            ElseIf anyInteger0 = 9 Then
                Try
                    PLAYLISTCOLOR.WindowState = FormWindowState.Maximized
                    CreatePic3.WindowState = FormWindowState.Minimized
                    CreatePic2.WindowState = FormWindowState.Minimized
                    CreatePic17.WindowState = FormWindowState.Minimized
                    CreatePic8.WindowState = FormWindowState.Minimized
                    CreatePic8.Opacity = 0
                Catch
                End Try
            ElseIf anyInteger0 = 10 Then
                Try
                    ' CreatePic3 is maximized only by branches 10 and 13. The other four forms are
                    ' minimized as in every branch, so exactly one of the five is left maximized.
                    CreatePic3.WindowState = FormWindowState.Maximized
                    CreatePic2.WindowState = FormWindowState.Minimized
                    CreatePic17.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    CreatePic8.WindowState = FormWindowState.Minimized
                    CreatePic8.Opacity = 0
                Catch
                End Try
            ElseIf anyInteger0 = 11 Then
                Try
                    CreatePic8.WindowState = FormWindowState.Maximized
                    Dim iCounter_no = 0.0
                    Do
                        CreatePic8.Opacity = iCounter_no
                        CreatePic8.Refresh()
                        Threading.Thread.Sleep(75)
                        iCounter_no = iCounter_no + 0.1
                    Loop Until iCounter_no > 1.1
                    CreatePic3.WindowState = FormWindowState.Minimized
                    CreatePic2.WindowState = FormWindowState.Minimized
                    CreatePic17.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                Catch
                End Try
            ElseIf anyInteger0 = 12 Then
                Try
                    CreatePic2.WindowState = FormWindowState.Maximized
                    CreatePic3.WindowState = FormWindowState.Minimized
                    CreatePic17.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    CreatePic8.WindowState = FormWindowState.Minimized
                    CreatePic8.Opacity = 0
                Catch
                End Try
            ElseIf anyInteger0 = 13 Then
                Try
                    CreatePic3.WindowState = FormWindowState.Maximized
                    CreatePic2.WindowState = FormWindowState.Minimized
                    CreatePic17.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                    CreatePic8.WindowState = FormWindowState.Minimized
                    CreatePic8.Opacity = 0
                Catch
                End Try
            ElseIf anyInteger0 = 14 Then
                Try
                    CreatePic8.WindowState = FormWindowState.Maximized
                    Dim iCounter_no = 0.0
                    Do
                        CreatePic8.Opacity = iCounter_no
                        CreatePic8.Refresh()
                        Threading.Thread.Sleep(75)
                        iCounter_no = iCounter_no + 0.1
                    Loop Until iCounter_no > 1.1
                    CreatePic3.WindowState = FormWindowState.Minimized
                    CreatePic2.WindowState = FormWindowState.Minimized
                    CreatePic17.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                Catch
                End Try
            ElseIf anyInteger0 = 15 Then
                Try
                    CreatePic8.WindowState = FormWindowState.Maximized
                    Dim iCounter_no = 0.0
                    Do
                        CreatePic8.Opacity = iCounter_no
                        CreatePic8.Refresh()
                        ' This branch sleeps 100 ms per step instead of 75, so its fade lasts
                        ' about 1.2 s against about 0.9 s for the others.
                        Threading.Thread.Sleep(100)
                        iCounter_no = iCounter_no + 0.1
                    Loop Until iCounter_no > 1.1
                    CreatePic3.WindowState = FormWindowState.Minimized
                    CreatePic2.WindowState = FormWindowState.Minimized
                    CreatePic17.WindowState = FormWindowState.Minimized
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                Catch

                End Try
            End If
        Catch ex As Exception

        End Try
    End Sub



    ''' <summary>
    ''' Checking the box enters web-preview mode, with CreatePic5 alone and maximized. Unchecking it
    ''' fades CreatePic5 and CreatePic12 in and brings every listed form back to Normal and visible.
    ''' </summary>
    Private Sub MaxWebPreviewSrn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaxWebPreviewSrn.CheckedChanged

        Try
            If MaxWebPreviewSrn.CheckState = CheckState.Checked Then

                ' The integer is divided by 100 with VB's "/" operator, which yields a Double. So
                ' 90 becomes 0.9 rather than 0. The loop sets 0.9, 0.8 and so on down to 0.1, nine
                ' 50 ms steps or about 0.45 s, and stops when the value reaches 0.
                Dim myWEbOpacity As Integer = 90
                Do
                    CreatePic5.Opacity = myWEbOpacity / 100
                    CreatePic5.Refresh()
                    Threading.Thread.Sleep(50)
                    myWEbOpacity = myWEbOpacity - 10
                Loop Until myWEbOpacity < 10

                ' The fade loop stops at 0.1, so the opacity is forced to 0 before the form is
                ' minimized.
                CreatePic5.Opacity = 0
                CreatePic5.WindowState = FormWindowState.Minimized
                ' All display forms are hidden before being minimized, so they disappear at once
                ' instead of animating down one by one.
                CreatePic12.Visible = False
                CreatePic3.Visible = False
                CreatePic17.Visible = False
                PLAYLISTCOLOR.Visible = False
                CreatePic8.Visible = False
                CreatePic16.Visible = False
                CreatePic15.Visible = False
                CreatePic14.Visible = False
                CreatePic13.Visible = False
                CreatePic4.Visible = False
                CreatePic1.Visible = False
                CPlayer.Visible = False
                CreatePic6.Visible = False
                CreatePic7.Visible = False
                CreateText16.Visible = False
                CreatePic9.Visible = False
                CreatePic3.Visible = False
                CreatePic17.Visible = False
                PLAYLISTCOLOR.Visible = False
                CreatePic2.Visible = False
                CreatePic18.WindowState = FormWindowState.Minimized
                ' The selector form minimizes itself as well, leaving only CreatePic5 to be
                ' brought back up below.
                Me.WindowState = FormWindowState.Minimized
                CreatePic3.WindowState = FormWindowState.Minimized
                CreatePic17.WindowState = FormWindowState.Minimized
                PLAYLISTCOLOR.WindowState = FormWindowState.Minimized
                CreatePic5.WindowState = FormWindowState.Minimized
                CreatePic8.WindowState = FormWindowState.Minimized
                CreatePic16.WindowState = FormWindowState.Minimized
                CreatePic15.WindowState = FormWindowState.Minimized
                CreatePic14.WindowState = FormWindowState.Minimized
                CreatePic13.WindowState = FormWindowState.Minimized
                CreatePic4.WindowState = FormWindowState.Minimized
                CreatePic1.WindowState = FormWindowState.Minimized
                CPlayer.WindowState = FormWindowState.Minimized
                CreatePic6.WindowState = FormWindowState.Minimized
                CreatePic7.WindowState = FormWindowState.Minimized
                CreateText16.WindowState = FormWindowState.Minimized
                CreatePic12.WindowState = FormWindowState.Minimized
                CreatePic9.WindowState = FormWindowState.Minimized
                CreatePic2.WindowState = FormWindowState.Minimized

                ' Either path ends with CreatePic5 visible. The Else path first makes sure it is
                ' minimized at zero opacity, so showing it does not flash it at full strength.
                If CreatePic5.WindowState = FormWindowState.Maximized Then
                    CreatePic5.Visible = True
                Else
                    CreatePic5.WindowState = FormWindowState.Minimized
                    CreatePic5.Opacity = 0
                    CreatePic5.Visible = True
                End If
                ' A 500 ms pause on the UI thread comes after everything is minimized and before
                ' CreatePic5 is maximized.
                System.Threading.Thread.Sleep(500)
                CreatePic5.WindowState = FormWindowState.Maximized
                Dim iCounter_no = 0.0
                ' The fade-in uses 100 ms steps from 0 past 1.1, about 1.2 s, and finishes by
                ' setting Opacity to 100, which leaves the form fully opaque.
                Do
                    CreatePic5.Opacity = iCounter_no
                    CreatePic5.Refresh()
                    Threading.Thread.Sleep(100)
                    iCounter_no = iCounter_no + 0.1
                Loop Until iCounter_no > 1.1
                CreatePic5.Opacity = 100
                CreatePic5.Visible = True
            Else
                ' The inner Try lets a failure during the fades fall through to the restore steps
                ' below. The forms are still returned to Normal and visible even if an animation
                ' throws.
                Try
                    Dim myWEbOpacity As Integer = 90
                    Do
                        CreatePic5.Opacity = myWEbOpacity / 100
                        CreatePic5.Refresh()
                        Threading.Thread.Sleep(50)
                        myWEbOpacity = myWEbOpacity - 10
                    Loop Until myWEbOpacity < 10

                    CreatePic5.Opacity = 0
                    ' CreatePic5 is maximized while transparent, so it reappears only through the
                    ' fade that follows.
                    CreatePic5.WindowState = FormWindowState.Maximized
                    Dim iCounter_no = 0.0
                    Do
                        CreatePic5.Opacity = iCounter_no
                        CreatePic5.Refresh()
                        ' CreatePic12 follows the same opacity values as CreatePic5 in this loop,
                        ' so both fade in together before they are restored.
                        CreatePic12.Opacity = iCounter_no
                        Threading.Thread.Sleep(100)
                        iCounter_no = iCounter_no + 0.1
                    Loop Until iCounter_no > 1.1
                    CreatePic5.Opacity = 100
                Catch ex As Exception
                End Try
                ' Every form is set back to Normal before it is made visible. This undoes both the
                ' minimizing done in preview mode and any maximize left by the rotation timer.
                CreatePic18.WindowState = FormWindowState.Normal
                CreatePic12.WindowState = FormWindowState.Normal
                CreatePic3.WindowState = FormWindowState.Normal
                CreatePic17.WindowState = FormWindowState.Normal
                PLAYLISTCOLOR.WindowState = FormWindowState.Normal
                CreatePic5.WindowState = FormWindowState.Normal
                CreatePic8.WindowState = FormWindowState.Normal
                CreatePic16.WindowState = FormWindowState.Normal
                CreatePic15.WindowState = FormWindowState.Normal
                CreatePic14.WindowState = FormWindowState.Normal
                CreatePic13.WindowState = FormWindowState.Normal
                CreatePic4.WindowState = FormWindowState.Normal
                CreatePic1.WindowState = FormWindowState.Normal
                CPlayer.WindowState = FormWindowState.Normal
                CreatePic6.WindowState = FormWindowState.Normal
                CreatePic7.WindowState = FormWindowState.Normal
                CreateText16.WindowState = FormWindowState.Normal
                CreatePic9.WindowState = FormWindowState.Normal
                CreatePic3.WindowState = FormWindowState.Normal
                CreatePic17.WindowState = FormWindowState.Normal
                PLAYLISTCOLOR.WindowState = FormWindowState.Normal
                CreatePic2.WindowState = FormWindowState.Normal

                ' Visibility is restored last, so each form shows up at its Normal size rather
                ' than flashing in its earlier state.
                CreatePic18.Visible = True
                CreatePic12.Visible = True
                CreatePic3.Visible = True
                CreatePic17.Visible = True
                PLAYLISTCOLOR.Visible = True
                CreatePic5.Visible = True
                CreatePic8.Visible = True
                CreatePic16.Visible = True
                CreatePic15.Visible = True
                CreatePic14.Visible = True
                CreatePic13.Visible = True
                CreatePic4.Visible = True
                CreatePic1.Visible = True
                CPlayer.Visible = True
                CreatePic6.Visible = True
                CreatePic7.Visible = True
                CreateText16.Visible = True
                CreatePic9.Visible = True
                CreatePic3.Visible = True
                CreatePic17.Visible = True
                PLAYLISTCOLOR.Visible = True
                CreatePic5.Visible = True
                CreatePic2.Visible = True
            End If
        Catch ex As Exception
        End Try
    End Sub

End Class
