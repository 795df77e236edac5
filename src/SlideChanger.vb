' A control window whose checkboxes show or hide fifteen pairs of other forms, plus one more pair
' for Slide10, with short fade animations. It can also be dragged by the mouse and fades itself in
' on load and out on close. Each slide checkbox has its own CheckedChanged handler that acts on
' its paired forms. ViewAllSlides does not touch those forms itself; it only sets every slide
' checkbox's CheckState, and those handlers then run. The two mouse-move handlers share mPrevPos
' to track the grab point. Every fade runs on the UI thread with Thread.Sleep, so the window stops
' responding until each fade ends.
Option Compare Text

Partial Public Class SlideChanger
    ''' <summary>
    ''' Writes the bytes in file to filepath, replacing any existing file because append is False.
    ''' The argument is typed Object, so a non-byte-array value fails at the assignment below. That
    ''' failure, and any I/O failure, is swallowed by the empty Catch, so the caller gets no sign
    ''' that nothing was written.
    ''' </summary>
    Public Sub SaveResources(ByVal filepath As String, ByVal file As Object)
        Try
            Dim byteFile() As Byte
            ' Late-bound conversion from Object to Byte(). It succeeds only when the runtime value
            ' is already a byte array.
            byteFile = file
            My.Computer.FileSystem.WriteAllBytes(filepath, byteFile, False)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Controls the CoverSlide pair, CreatePic1 and CreateText1. Checking brings both forms up at
    ''' full opacity. Unchecking fades each one that is visible and then minimizes it; neither form
    ''' is closed or hidden. Slide2 through Slide16 repeat this shape for their own pairs.
    ''' </summary>
    Private Sub CoverSlide_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CoverSlide.CheckedChanged
        Try
            If CoverSlide.CheckState = CheckState.Checked Then
                ' A form that is already visible may be minimized from an earlier uncheck, so it
                ' is restored to Normal instead of shown again. Show is used only when the form is
                ' not visible yet.
                If CreatePic1.Visible = True Then
                    CreatePic1.WindowState = FormWindowState.Normal
                Else
                    CreatePic1.Show()
                End If
                If CreateText1.Visible = True Then
                    CreateText1.WindowState = FormWindowState.Normal
                Else
                    CreateText1.Show()
                End If
                ' Form.Opacity accepts values from 0 to 1 and clamps anything above 1, so 100
                ' gives full opacity. This reset is needed because the uncheck path leaves each
                ' form minimized at 0.1 opacity. Restoring the window alone would bring it back
                ' nearly transparent.
                CreatePic1.Opacity = 100
                CreateText1.Opacity = 100

            Else
                If CreatePic1.Visible = True Then
                    ' i runs 90, 80, … 10, which is nine steps. Opacity goes from 0.9 down to 0.1
                    ' with a 50 ms pause each, so about 450 ms per form.
                    For i = 90 To 10 Step -10
                        CreatePic1.Opacity = i / 100
                        ' Refresh forces a repaint at each step, because Sleep blocks the message
                        ' loop and no normal paint would happen during the fade.
                        CreatePic1.Refresh()
                        Threading.Thread.Sleep(50)
                    Next i
                    ' The form is minimized while still at 0.1 opacity. The checked path depends
                    ' on resetting opacity when the form comes back.
                    CreatePic1.WindowState = FormWindowState.Minimized

                End If
                ' Runs after the picture form's fade has finished, so one uncheck can block for
                ' about 900 ms when both forms are visible.
                If CreateText1.Visible = True Then
                    For i = 90 To 10 Step -10
                        CreateText1.Opacity = i / 100
                        CreateText1.Refresh()
                        Threading.Thread.Sleep(50)
                    Next i
                    CreateText1.WindowState = FormWindowState.Minimized

                End If
            End If

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Fades this window from 0.9 to 0.1 in nine 50 ms steps, about 450 ms, before the close goes
    ''' on. The close is never cancelled here. Both the close button and any other Close call pass
    ''' through this handler.
    ''' </summary>
    Private Sub SlideChanger_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try

            For i = 90 To 10 Step -10
                Opacity = i / 100
                Me.Refresh()
                Threading.Thread.Sleep(50)
            Next

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Forwards every key press on this form to CPlayer.keydwnRoutine. No key data from e is passed
    ''' along, and errors from the call are swallowed.
    ''' </summary>
    Private Sub SlideChanger_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try

            CPlayer.keydwnRoutine()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The grab point for window dragging, in the client coordinates of whichever control raised
    ''' the mouse event. It is shared by the form's and Panel1's MouseMove handlers.
    ''' </summary>
    Private mPrevPos As New Point
    ''' <summary>
    ''' Drags the borderless window. While the left button is up, each move records the cursor
    ''' position. While it is held, the window moves by the cursor's offset from that recorded
    ''' point.
    ''' </summary>
    Private Sub SlideChanger_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Try

            ' Offset of the cursor from the grab point. For example, a grab at (20,30) with the
            ' cursor now at (25,32) gives (5,2).
            Dim sz As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                ' Moves the window by the offset, so the cursor sits over the same client point as
                ' at the grab. In the example, the window shifts 5 right and 2 down.
                Me.Location += sz
                ' e.Location minus sz equals the old mPrevPos, so the grab point stays fixed for
                ' the whole drag. It stays (20,30) in the example, and the next move is measured
                ' against it again.
                mPrevPos = e.Location - sz
            Else
                ' With no left button held, the grab point follows the cursor. Pressing the button
                ' then starts the drag from exactly where the cursor is.
                mPrevPos = e.Location
            End If


        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same show, fade and minimize behaviour as CoverSlide, applied to CreatePic2 and CreateText2.
    ''' Setting Slide2.CheckState in code, as ViewAllSlides does, also runs this handler.
    ''' </summary>
    Private Sub Slide2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slide2.CheckedChanged
        Try
            ' Only the fully Checked state brings the forms up. Both Unchecked and Indeterminate
            ' take the fade-out branch.
            If Slide2.CheckState = CheckState.Checked Then
                If CreatePic2.Visible = True Then
                    CreatePic2.WindowState = FormWindowState.Normal
                Else
                    CreatePic2.Show()
                End If
                If CreateText2.Visible = True Then
                    CreateText2.WindowState = FormWindowState.Normal
                Else
                    CreateText2.Show()
                End If
                CreatePic2.Opacity = 100
                CreateText2.Opacity = 100

            Else
                If CreatePic2.Visible = True Then
                    For i = 90 To 10 Step -10
                        CreatePic2.Opacity = i / 100
                        CreatePic2.Refresh()
                        Threading.Thread.Sleep(50)
                    Next i
                    CreatePic2.WindowState = FormWindowState.Minimized

                End If
                If CreateText2.Visible = True Then
                    For i = 90 To 10 Step -10
                        CreateText2.Opacity = i / 100
                        CreateText2.Refresh()
                        Threading.Thread.Sleep(50)
                    Next i
                    CreateText2.WindowState = FormWindowState.Minimized

                End If
            End If

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Show, fade and minimize handler for the Slide3 pair, CreatePic3 and CreateText3, following
    ''' the CoverSlide pattern.
    ''' </summary>
    Private Sub Slide3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slide3.CheckedChanged
        Try
            If Slide3.CheckState = CheckState.Checked Then
                If CreatePic3.Visible = True Then
                    CreatePic3.WindowState = FormWindowState.Normal
                Else
                    CreatePic3.Show()
                End If
                If CreateText3.Visible = True Then
                    CreateText3.WindowState = FormWindowState.Normal
                Else
                    CreateText3.Show()
                End If
                CreatePic3.Opacity = 100
                CreateText3.Opacity = 100

            Else
                If CreatePic3.Visible = True Then
                    For i = 90 To 10 Step -10
                        CreatePic3.Opacity = i / 100
                        CreatePic3.Refresh()
                        Threading.Thread.Sleep(50)
                    Next i
                    CreatePic3.WindowState = FormWindowState.Minimized

                End If
                If CreateText3.Visible = True Then
                    For i = 90 To 10 Step -10
                        CreateText3.Opacity = i / 100
                        CreateText3.Refresh()
                        Threading.Thread.Sleep(50)
                    Next i
                    CreateText3.WindowState = FormWindowState.Minimized

                End If
            End If

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Show, fade and minimize handler for the Slide4 pair, CreatePic4 and CreateText4. Any
    ''' exception while showing or fading is dropped by the empty Catch.
    ''' </summary>
    Private Sub Slide4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slide4.CheckedChanged
        Try
            If Slide4.CheckState = CheckState.Checked Then
                If CreatePic4.Visible = True Then
                    CreatePic4.WindowState = FormWindowState.Normal
                Else
                    CreatePic4.Show()
                End If
                If CreateText4.Visible = True Then
                    CreateText4.WindowState = FormWindowState.Normal
                Else
                    CreateText4.Show()
                End If
                CreatePic4.Opacity = 100
                CreateText4.Opacity = 100

            Else
                If CreatePic4.Visible = True Then
                    For i = 90 To 10 Step -10
                        CreatePic4.Opacity = i / 100
                        CreatePic4.Refresh()
                        Threading.Thread.Sleep(50)
                    Next i
                    CreatePic4.WindowState = FormWindowState.Minimized

                End If
                If CreateText4.Visible = True Then
                    For i = 90 To 10 Step -10
                        CreateText4.Opacity = i / 100
                        CreateText4.Refresh()
                        Threading.Thread.Sleep(50)
                    Next i
                    CreateText4.WindowState = FormWindowState.Minimized

                End If
            End If

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Show, fade and minimize handler for the Slide5 pair, CreatePic5 and CreateText5, following
    ''' the CoverSlide pattern.
    ''' </summary>
    Private Sub Slide5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slide5.CheckedChanged
        Try
            If Slide5.CheckState = CheckState.Checked Then
                If CreatePic5.Visible = True Then
                    CreatePic5.WindowState = FormWindowState.Normal
                Else
                    CreatePic5.Show()
                End If
                If CreateText5.Visible = True Then
                    CreateText5.WindowState = FormWindowState.Normal
                Else
                    CreateText5.Show()
                End If
                CreatePic5.Opacity = 100
                CreateText5.Opacity = 100

            Else
                If CreatePic5.Visible = True Then
                    For i = 90 To 10 Step -10
                        CreatePic5.Opacity = i / 100
                        CreatePic5.Refresh()
                        Threading.Thread.Sleep(50)
                    Next i
                    CreatePic5.WindowState = FormWindowState.Minimized

                End If
                If CreateText5.Visible = True Then
                    For i = 90 To 10 Step -10
                        CreateText5.Opacity = i / 100
                        CreateText5.Refresh()
                        Threading.Thread.Sleep(50)
                    Next i
                    CreateText5.WindowState = FormWindowState.Minimized

                End If
            End If

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Show, fade and minimize handler for the Slide6 pair, CreatePic6 and CreateText6, following
    ''' the CoverSlide pattern.
    ''' </summary>
    Private Sub Slide6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slide6.CheckedChanged
        Try
            If Slide6.CheckState = CheckState.Checked Then
                If CreatePic6.Visible = True Then
                    CreatePic6.WindowState = FormWindowState.Normal
                Else
                    CreatePic6.Show()
                End If
                If CreateText6.Visible = True Then
                    CreateText6.WindowState = FormWindowState.Normal
                Else
                    CreateText6.Show()
                End If
                CreatePic6.Opacity = 100
                CreateText6.Opacity = 100

            Else
                If CreatePic6.Visible = True Then
                    For i = 90 To 10 Step -10
                        CreatePic6.Opacity = i / 100
                        CreatePic6.Refresh()
                        Threading.Thread.Sleep(50)
                    Next i
                    CreatePic6.WindowState = FormWindowState.Minimized

                End If
                If CreateText6.Visible = True Then
                    For i = 90 To 10 Step -10
                        CreateText6.Opacity = i / 100
                        CreateText6.Refresh()
                        Threading.Thread.Sleep(50)
                    Next i
                    CreateText6.WindowState = FormWindowState.Minimized

                End If
            End If

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Show, fade and minimize handler for the Slide7 pair, CreatePic7 and CreateText7, following
    ''' the CoverSlide pattern.
    ''' </summary>
    Private Sub Slide7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slide7.CheckedChanged
        Try
            If Slide7.CheckState = CheckState.Checked Then
                If CreatePic7.Visible = True Then
                    CreatePic7.WindowState = FormWindowState.Normal
                Else
                    CreatePic7.Show()
                End If
                If CreateText7.Visible = True Then
                    CreateText7.WindowState = FormWindowState.Normal
                Else
                    CreateText7.Show()
                End If
                CreatePic7.Opacity = 100
                CreateText7.Opacity = 100

            Else
                If CreatePic7.Visible = True Then
                    For i = 90 To 10 Step -10
                        CreatePic7.Opacity = i / 100
                        CreatePic7.Refresh()
                        Threading.Thread.Sleep(50)
                    Next i
                    CreatePic7.WindowState = FormWindowState.Minimized

                End If
                If CreateText7.Visible = True Then
                    For i = 90 To 10 Step -10
                        CreateText7.Opacity = i / 100
                        CreateText7.Refresh()
                        Threading.Thread.Sleep(50)
                    Next i
                    CreateText7.WindowState = FormWindowState.Minimized

                End If
            End If

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Show, fade and minimize handler for the Slide8 pair, CreatePic8 and CreateText8, following
    ''' the CoverSlide pattern.
    ''' </summary>
    Private Sub Slide8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slide8.CheckedChanged
        Try
            If Slide8.CheckState = CheckState.Checked Then
                If CreatePic8.Visible = True Then
                    CreatePic8.WindowState = FormWindowState.Normal
                Else
                    CreatePic8.Show()
                End If
                If CreateText8.Visible = True Then
                    CreateText8.WindowState = FormWindowState.Normal
                Else
                    CreateText8.Show()
                End If
                CreatePic8.Opacity = 100
                CreateText8.Opacity = 100

            Else
                If CreatePic8.Visible = True Then
                    For i = 90 To 10 Step -10
                        CreatePic8.Opacity = i / 100
                        CreatePic8.Refresh()
                        Threading.Thread.Sleep(50)
                    Next i
                    CreatePic8.WindowState = FormWindowState.Minimized

                End If
                If CreateText8.Visible = True Then
                    For i = 90 To 10 Step -10
                        CreateText8.Opacity = i / 100
                        CreateText8.Refresh()
                        Threading.Thread.Sleep(50)
                    Next i
                    CreateText8.WindowState = FormWindowState.Minimized

                End If
            End If

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Show, fade and minimize handler for the Slide9 pair, CreatePic9 and CreateText9, following
    ''' the CoverSlide pattern.
    ''' </summary>
    Private Sub Slide9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slide9.CheckedChanged
        Try
            If Slide9.CheckState = CheckState.Checked Then
                If CreatePic9.Visible = True Then
                    CreatePic9.WindowState = FormWindowState.Normal
                Else
                    CreatePic9.Show()
                End If
                If CreateText9.Visible = True Then
                    CreateText9.WindowState = FormWindowState.Normal
                Else
                    CreateText9.Show()
                End If
                CreatePic9.Opacity = 100
                CreateText9.Opacity = 100

            Else
                If CreatePic9.Visible = True Then
                    For i = 90 To 10 Step -10
                        CreatePic9.Opacity = i / 100
                        CreatePic9.Refresh()
                        Threading.Thread.Sleep(50)
                    Next i
                    CreatePic9.WindowState = FormWindowState.Minimized

                End If
                If CreateText9.Visible = True Then
                    For i = 90 To 10 Step -10
                        CreateText9.Opacity = i / 100
                        CreateText9.Refresh()
                        Threading.Thread.Sleep(50)
                    Next i
                    CreateText9.WindowState = FormWindowState.Minimized

                End If
            End If

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Unlike the other slide handlers, this one pairs the PLAYLISTCOLOR form with CreateText10
    ''' rather than a CreatePic form. Otherwise the show, fade and minimize steps are the same as
    ''' CoverSlide's.
    ''' </summary>
    Private Sub Slide10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slide10.CheckedChanged
        Try
            If Slide10.CheckState = CheckState.Checked Then
                If PLAYLISTCOLOR.Visible = True Then
                    PLAYLISTCOLOR.WindowState = FormWindowState.Normal
                Else
                    PLAYLISTCOLOR.Show()
                End If
                If CreateText10.Visible = True Then
                    CreateText10.WindowState = FormWindowState.Normal
                Else
                    CreateText10.Show()
                End If
                PLAYLISTCOLOR.Opacity = 100
                CreateText10.Opacity = 100

            Else
                ' The PLAYLISTCOLOR fade must finish before CreateText10 is checked and faded,
                ' because both run one after the other on the UI thread.
                If PLAYLISTCOLOR.Visible = True Then
                    For i = 90 To 10 Step -10
                        PLAYLISTCOLOR.Opacity = i / 100
                        PLAYLISTCOLOR.Refresh()
                        Threading.Thread.Sleep(50)
                    Next i
                    PLAYLISTCOLOR.WindowState = FormWindowState.Minimized

                End If
                If CreateText10.Visible = True Then
                    For i = 90 To 10 Step -10
                        CreateText10.Opacity = i / 100
                        CreateText10.Refresh()
                        Threading.Thread.Sleep(50)
                    Next i
                    CreateText10.WindowState = FormWindowState.Minimized

                End If
            End If

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Show, fade and minimize handler for the Slide11 pair, CreatePic11 and CreateText11,
    ''' following the CoverSlide pattern.
    ''' </summary>
    Private Sub Slide11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slide11.CheckedChanged
        Try
            If Slide11.CheckState = CheckState.Checked Then
                If CreatePic11.Visible = True Then
                    CreatePic11.WindowState = FormWindowState.Normal
                Else
                    CreatePic11.Show()
                End If
                If CreateText11.Visible = True Then
                    CreateText11.WindowState = FormWindowState.Normal
                Else
                    CreateText11.Show()
                End If
                CreatePic11.Opacity = 100
                CreateText11.Opacity = 100

            Else
                If CreatePic11.Visible = True Then
                    For i = 90 To 10 Step -10
                        CreatePic11.Opacity = i / 100
                        CreatePic11.Refresh()
                        Threading.Thread.Sleep(50)
                    Next i
                    CreatePic11.WindowState = FormWindowState.Minimized

                End If
                If CreateText11.Visible = True Then
                    For i = 90 To 10 Step -10
                        CreateText11.Opacity = i / 100
                        CreateText11.Refresh()
                        Threading.Thread.Sleep(50)
                    Next i
                    CreateText11.WindowState = FormWindowState.Minimized

                End If
            End If

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Show, fade and minimize handler for the Slide12 pair, CreatePic12 and CreateText12,
    ''' following the CoverSlide pattern.
    ''' </summary>
    Private Sub Slide12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slide12.CheckedChanged
        Try
            If Slide12.CheckState = CheckState.Checked Then
                If CreatePic12.Visible = True Then
                    CreatePic12.WindowState = FormWindowState.Normal
                Else
                    CreatePic12.Show()
                End If
                If CreateText12.Visible = True Then
                    CreateText12.WindowState = FormWindowState.Normal
                Else
                    CreateText12.Show()
                End If
                CreatePic12.Opacity = 100
                CreateText12.Opacity = 100

            Else
                If CreatePic12.Visible = True Then
                    For i = 90 To 10 Step -10
                        CreatePic12.Opacity = i / 100
                        CreatePic12.Refresh()
                        Threading.Thread.Sleep(50)
                    Next i
                    CreatePic12.WindowState = FormWindowState.Minimized

                End If
                If CreateText12.Visible = True Then
                    For i = 90 To 10 Step -10
                        CreateText12.Opacity = i / 100
                        CreateText12.Refresh()
                        Threading.Thread.Sleep(50)
                    Next i
                    CreateText12.WindowState = FormWindowState.Minimized

                End If
            End If

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Show, fade and minimize handler for the Slide13 pair, CreatePic13 and CreateText13,
    ''' following the CoverSlide pattern.
    ''' </summary>
    Private Sub Slide13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slide13.CheckedChanged
        Try
            If Slide13.CheckState = CheckState.Checked Then
                If CreatePic13.Visible = True Then
                    CreatePic13.WindowState = FormWindowState.Normal
                Else
                    CreatePic13.Show()
                End If
                If CreateText13.Visible = True Then
                    CreateText13.WindowState = FormWindowState.Normal
                Else
                    CreateText13.Show()
                End If
                CreatePic13.Opacity = 100
                CreateText13.Opacity = 100

            Else
                If CreatePic13.Visible = True Then
                    For i = 90 To 10 Step -10
                        CreatePic13.Opacity = i / 100
                        CreatePic13.Refresh()
                        Threading.Thread.Sleep(50)
                    Next i
                    CreatePic13.WindowState = FormWindowState.Minimized

                End If
                If CreateText13.Visible = True Then
                    For i = 90 To 10 Step -10
                        CreateText13.Opacity = i / 100
                        CreateText13.Refresh()
                        Threading.Thread.Sleep(50)
                    Next i
                    CreateText13.WindowState = FormWindowState.Minimized

                End If
            End If

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Show, fade and minimize handler for the Slide14 pair, CreatePic14 and CreateText14,
    ''' following the CoverSlide pattern.
    ''' </summary>
    Private Sub Slide14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slide14.CheckedChanged
        Try
            If Slide14.CheckState = CheckState.Checked Then
                If CreatePic14.Visible = True Then
                    CreatePic14.WindowState = FormWindowState.Normal
                Else
                    CreatePic14.Show()
                End If
                If CreateText14.Visible = True Then
                    CreateText14.WindowState = FormWindowState.Normal
                Else
                    CreateText14.Show()
                End If
                CreatePic14.Opacity = 100
                CreateText14.Opacity = 100

            Else
                If CreatePic14.Visible = True Then
                    For i = 90 To 10 Step -10
                        CreatePic14.Opacity = i / 100
                        CreatePic14.Refresh()
                        Threading.Thread.Sleep(50)
                    Next i
                    CreatePic14.WindowState = FormWindowState.Minimized

                End If
                If CreateText14.Visible = True Then
                    For i = 90 To 10 Step -10
                        CreateText14.Opacity = i / 100
                        CreateText14.Refresh()
                        Threading.Thread.Sleep(50)
                    Next i
                    CreateText14.WindowState = FormWindowState.Minimized

                End If
            End If

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Show, fade and minimize handler for the Slide15 pair, CreatePic15 and CreateText15,
    ''' following the CoverSlide pattern.
    ''' </summary>
    Private Sub Slide15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slide15.CheckedChanged
        Try
            If Slide15.CheckState = CheckState.Checked Then
                If CreatePic15.Visible = True Then
                    CreatePic15.WindowState = FormWindowState.Normal
                Else
                    CreatePic15.Show()
                End If
                If CreateText15.Visible = True Then
                    CreateText15.WindowState = FormWindowState.Normal
                Else
                    CreateText15.Show()
                End If
                CreatePic15.Opacity = 100
                CreateText15.Opacity = 100

            Else
                If CreatePic15.Visible = True Then
                    For i = 90 To 10 Step -10
                        CreatePic15.Opacity = i / 100
                        CreatePic15.Refresh()
                        Threading.Thread.Sleep(50)
                    Next i
                    CreatePic15.WindowState = FormWindowState.Minimized

                End If
                If CreateText15.Visible = True Then
                    For i = 90 To 10 Step -10
                        CreateText15.Opacity = i / 100
                        CreateText15.Refresh()
                        Threading.Thread.Sleep(50)
                    Next i
                    CreateText15.WindowState = FormWindowState.Minimized

                End If
            End If

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Show, fade and minimize handler for the Slide16 pair, CreatePic16 and CreateText16.
    ''' ViewAllSlides sets this checkbox first when checking and last when unchecking.
    ''' </summary>
    Private Sub Slide16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Slide16.CheckedChanged
        Try
            If Slide16.CheckState = CheckState.Checked Then
                If CreatePic16.Visible = True Then
                    CreatePic16.WindowState = FormWindowState.Normal
                Else
                    CreatePic16.Show()
                End If
                If CreateText16.Visible = True Then
                    CreateText16.WindowState = FormWindowState.Normal
                Else
                    CreateText16.Show()
                End If
                CreatePic16.Opacity = 100
                CreateText16.Opacity = 100

            Else
                If CreatePic16.Visible = True Then
                    For i = 90 To 10 Step -10
                        CreatePic16.Opacity = i / 100
                        CreatePic16.Refresh()
                        Threading.Thread.Sleep(50)
                    Next i
                    CreatePic16.WindowState = FormWindowState.Minimized

                End If
                If CreateText16.Visible = True Then
                    For i = 90 To 10 Step -10
                        CreateText16.Opacity = i / 100
                        CreateText16.Refresh()
                        Threading.Thread.Sleep(50)
                    Next i
                    CreateText16.WindowState = FormWindowState.Minimized

                End If
            End If

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' The same drag logic as the form's own MouseMove, so the window can be dragged by Panel1 too.
    ''' Here e.X and e.Y are relative to Panel1. The grab point stored in mPrevPos is in that
    ''' panel's coordinates whenever this handler last set it.
    ''' </summary>
    Private Sub Panel1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseMove
        Try

            Dim sz As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += sz
                mPrevPos = e.Location - sz
            Else
                mPrevPos = e.Location
            End If


        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Closing goes through SlideChanger_FormClosing, so the window fades out for about 450 ms
    ''' before it disappears.
    ''' </summary>
    Private Sub CollageSenderClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CollageSenderClose.Click
        Try
            Me.Close()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Minimizes at once with no fade. The slide forms this window opened keep their own state.
    ''' </summary>
    Private Sub MinimizePC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinimizePC.Click
        Try
            Me.WindowState = FormWindowState.Minimized

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Drives all sixteen slide checkboxes from one box. A CheckState assignment raises that
    ''' checkbox's CheckedChanged only when its checked state really changes, so boxes already in
    ''' the target state do nothing. Every handler that does run finishes before the next
    ''' assignment.
    ''' </summary>
    Private Sub ViewAllSlides_CheckedChanged(sender As Object, e As EventArgs) Handles ViewAllSlides.CheckedChanged
        Try

            If ViewAllSlides.CheckState = CheckState.Checked Then

                ' Checked from Slide16 down to CoverSlide, so the cover pair is restored last. In
                ' the usual z-order it then ends up in front of the other forms.
                Slide16.CheckState = CheckState.Checked

                Slide15.CheckState = CheckState.Checked

                Slide14.CheckState = CheckState.Checked

                Slide13.CheckState = CheckState.Checked

                Slide12.CheckState = CheckState.Checked

                Slide11.CheckState = CheckState.Checked

                Slide10.CheckState = CheckState.Checked

                Slide9.CheckState = CheckState.Checked

                Slide8.CheckState = CheckState.Checked

                Slide7.CheckState = CheckState.Checked

                Slide6.CheckState = CheckState.Checked

                Slide5.CheckState = CheckState.Checked

                Slide4.CheckState = CheckState.Checked

                Slide3.CheckState = CheckState.Checked

                Slide2.CheckState = CheckState.Checked

                CoverSlide.CheckState = CheckState.Checked

            Else

                ' Unchecked from CoverSlide up to Slide16, and each fade blocks before the next
                ' begins. With all 32 forms visible that is 32 × 450 ms, about 14.4 seconds with
                ' the UI frozen.
                CoverSlide.CheckState = CheckState.Unchecked

                Slide2.CheckState = CheckState.Unchecked

                Slide3.CheckState = CheckState.Unchecked

                Slide4.CheckState = CheckState.Unchecked

                Slide5.CheckState = CheckState.Unchecked

                Slide6.CheckState = CheckState.Unchecked

                Slide7.CheckState = CheckState.Unchecked

                Slide8.CheckState = CheckState.Unchecked

                Slide9.CheckState = CheckState.Unchecked

                Slide10.CheckState = CheckState.Unchecked

                Slide11.CheckState = CheckState.Unchecked

                Slide12.CheckState = CheckState.Unchecked

                Slide13.CheckState = CheckState.Unchecked

                Slide14.CheckState = CheckState.Unchecked

                Slide15.CheckState = CheckState.Unchecked

                Slide16.CheckState = CheckState.Unchecked
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Sets up transparency and then fades this window in on the UI thread before it is first
    ''' shown.
    ''' </summary>
    Private Sub SlideChanger_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            AllowTransparency = True
            ' With AllowTransparency on, pixels painted exactly Color.Black are drawn fully
            ' transparent. Mouse input passes through them to whatever lies beneath.
            TransparencyKey = Color.Black
            ' Opacity rises from 0 in steps of 0.1 with a 100 ms pause each, about 1.1 seconds in
            ' all. A final value above 1 is clamped to fully opaque by the Opacity setter.
            For i = 0 To 1.1 Step 0.1
                Me.Opacity = i
                Me.Refresh()
                Threading.Thread.Sleep(100)
            Next

        Catch

        End Try
    End Sub


End Class
