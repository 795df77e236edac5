''' <summary>
''' A small floating window whose trackbar sets the opacity of other forms in the program. Radio
''' buttons choose the target form, and for pop-out pictures and texts a frame number is typed into
''' PicOption or TxtOption. Each Scroll event turns the trackbar position into a percentage, shows
''' it in LabelOpacity and writes the matching fraction to the chosen form's Opacity. The window
''' fades itself in on load and out on close by stepping its own Opacity between blocking sleeps. It
''' can be dragged by its surface or by ScanBtn through the shared mPrevPos anchor, and it hands key
''' presses to CPlayer. Every handler wraps its body in an empty Try/Catch, so a failure stops the
''' handler where it is and shows nothing.
''' </summary>
Public Class FormOpacity
    ''' <summary>
    ''' Casts file to a byte array and writes it to filepath, replacing any existing file. A
    ''' non-byte-array argument or a write failure is swallowed.
    ''' </summary>
    Sub SaveResources(ByVal filepath As String, ByVal file As Object)
        Try
            ' DirectCast does no conversion, so only an actual Byte() or Nothing gets past this
            ' line; any other object throws InvalidCastException, which the empty Catch absorbs.
            Dim rom As Byte() = DirectCast(file, Byte())
            My.Computer.FileSystem.WriteAllBytes(filepath, rom, False)
        Catch : End Try
    End Sub
    ''' <summary>
    ''' Drag anchor shared by both MouseMove handlers: the cursor position, in the raising control's
    ''' client coordinates, where the left button went down. It is kept unchanged for the whole drag
    ''' and reset on every move made without the left button.
    ''' </summary>
    Dim mPrevPos As New Point
    ''' <summary>
    ''' The trackbar is inverted: the percentage is Maximum - Value + 1, so the Minimum end is the
    ''' most opaque. With a range of 1 to 100, for example, Value 1 shows "100%" and sets 1.0, and
    ''' Value 40 shows "61%" and sets 0.61. Value 100 shows the fixed text "0%" but sets (100 - 100
    ''' + 1) / 100 = 0.01. Only the end labels are fixed text; the opacity always follows the
    ''' formula.
    ''' </summary>
    Private Sub MainTrackBar_Scroll(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles MainTrackBar.Scroll
        Try
            ' The option checks are separate If blocks, not ElseIf, so every checked option in
            ' this list is applied on the same scroll, in the order written.
            If MainControlRbtn.Checked = True Then
                If MainTrackBar.Value = MainTrackBar.Maximum Then
                    LabelOpacity.Text = "0%"
                ElseIf MainTrackBar.Value = MainTrackBar.Minimum Then
                    LabelOpacity.Text = "100%"
                Else
                    ' In VB, & binds more loosely than + and -, so Maximum - Value + 1 is computed
                    ' first and then joined into the text.
                    LabelOpacity.Text = "" & MainTrackBar.Maximum - MainTrackBar.Value + 1 & "%"
                End If
                ' Val gives back the computed percentage as a Double, and dividing it by 100 gives
                ' the 0-to-1 fraction that Form.Opacity takes.
                CPlayer.Opacity = Val(MainTrackBar.Maximum - MainTrackBar.Value + 1) / 100
            End If
            ' Same mapping as above, applied to Screener.
            If ExtMonControlRbtn.Checked = True Then
                If MainTrackBar.Value = MainTrackBar.Maximum Then
                    LabelOpacity.Text = "0%"
                ElseIf MainTrackBar.Value = MainTrackBar.Minimum Then
                    LabelOpacity.Text = "100%"
                Else
                    LabelOpacity.Text = "" & MainTrackBar.Maximum - MainTrackBar.Value + 1 & "%"
                End If
                Screener.Opacity = Val(MainTrackBar.Maximum - MainTrackBar.Value + 1) / 100
            End If
            ' Same mapping, applied to collage.
            If CollageIIRbtn.Checked = True Then
                If MainTrackBar.Value = MainTrackBar.Maximum Then
                    LabelOpacity.Text = "0%"
                ElseIf MainTrackBar.Value = MainTrackBar.Minimum Then
                    LabelOpacity.Text = "100%"
                Else
                    LabelOpacity.Text = "" & MainTrackBar.Maximum - MainTrackBar.Value + 1 & "%"
                End If
                collage.Opacity = Val(MainTrackBar.Maximum - MainTrackBar.Value + 1) / 100
            End If
            ' In this branch only the label is updated; no form's Opacity is written.
            If CollageWVRbtn.Checked = True Then
                If MainTrackBar.Value = MainTrackBar.Maximum Then
                    LabelOpacity.Text = "0%"
                ElseIf MainTrackBar.Value = MainTrackBar.Minimum Then
                    LabelOpacity.Text = "100%"
                Else
                    LabelOpacity.Text = "" & MainTrackBar.Maximum - MainTrackBar.Value + 1 & "%"
                End If
            End If
            ' Label-only, like the branch above.
            If CollageWTxtRbtn.Checked = True Then
                If MainTrackBar.Value = MainTrackBar.Maximum Then
                    LabelOpacity.Text = "0%"
                ElseIf MainTrackBar.Value = MainTrackBar.Minimum Then
                    LabelOpacity.Text = "100%"
                Else
                    LabelOpacity.Text = "" & MainTrackBar.Maximum - MainTrackBar.Value + 1 & "%"
                End If
            End If
            ' Label-only as well; the trackbar changes only the text here.
            If CollageWWebRbtn.Checked = True Then
                If MainTrackBar.Value = MainTrackBar.Maximum Then
                    LabelOpacity.Text = "0%"
                ElseIf MainTrackBar.Value = MainTrackBar.Minimum Then
                    LabelOpacity.Text = "100%"
                Else
                    LabelOpacity.Text = "" & MainTrackBar.Maximum - MainTrackBar.Value + 1 & "%"
                End If
            End If
            ' PopOutPicsRbtn starts checked and PicOption starts empty, so the first scroll shows
            ' the range message, and nothing changes until a number is typed.
            If PopOutPicsRbtn.Checked = True Then
                ' OrElse skips the CDbl calls when the text is not numeric, so "abc" or empty text
                ' brings the message without a conversion error. "0.5" fails because it is below
                ' 1, and "17" fails because it is not below 17. "16.5" passes this test but
                ' matches none of the whole-number branches below, so nothing changes and no
                ' message appears.
                If Not IsNumeric(PicOption.Text) OrElse (CDbl(PicOption.Text) < 1 Or CDbl(PicOption.Text) >= 17) Then
                    ' This runs on every Scroll event while the text is out of range, so dragging
                    ' the thumb can show the message box repeatedly. The text is in English and
                    ' Spanish.
                    MsgBox("Enter Pop Out Picture from: 1 - 16" + vbCr + "Entre el Número de la Fotografía Saltante desde el: 1 - 16", MsgBoxStyle.Information)
                Else

                    ' The text is converted again for each comparison. Because the tests are exact
                    ' equality on whole numbers, at most one of the sixteen branches runs for a
                    ' given value.
                    If CDbl(PicOption.Text) = 1 Then
                        If MainTrackBar.Value = MainTrackBar.Maximum Then
                            LabelOpacity.Text = "0%"
                        ElseIf MainTrackBar.Value = MainTrackBar.Minimum Then
                            LabelOpacity.Text = "100%"
                        Else
                            LabelOpacity.Text = "" & MainTrackBar.Maximum - MainTrackBar.Value + 1 & "%"
                        End If
                        ' Numbers 1 to 9 and 11 to 16 map to CreatePic forms of the same number.
                        CreatePic1.Opacity = Val(MainTrackBar.Maximum - MainTrackBar.Value + 1) / 100
                    End If
                    If CDbl(PicOption.Text) = 2 Then
                        If MainTrackBar.Value = MainTrackBar.Maximum Then
                            LabelOpacity.Text = "0%"
                        ElseIf MainTrackBar.Value = MainTrackBar.Minimum Then
                            LabelOpacity.Text = "100%"
                        Else
                            LabelOpacity.Text = "" & MainTrackBar.Maximum - MainTrackBar.Value + 1 & "%"
                        End If
                        CreatePic2.Opacity = Val(MainTrackBar.Maximum - MainTrackBar.Value + 1) / 100
                    End If
                    If CDbl(PicOption.Text) = 3 Then
                        If MainTrackBar.Value = MainTrackBar.Maximum Then
                            LabelOpacity.Text = "0%"
                        ElseIf MainTrackBar.Value = MainTrackBar.Minimum Then
                            LabelOpacity.Text = "100%"
                        Else
                            LabelOpacity.Text = "" & MainTrackBar.Maximum - MainTrackBar.Value + 1 & "%"
                        End If
                        CreatePic3.Opacity = Val(MainTrackBar.Maximum - MainTrackBar.Value + 1) / 100
                    End If
                    If CDbl(PicOption.Text) = 4 Then
                        If MainTrackBar.Value = MainTrackBar.Maximum Then
                            LabelOpacity.Text = "0%"
                        ElseIf MainTrackBar.Value = MainTrackBar.Minimum Then
                            LabelOpacity.Text = "100%"
                        Else
                            LabelOpacity.Text = "" & MainTrackBar.Maximum - MainTrackBar.Value + 1 & "%"
                        End If
                        CreatePic4.Opacity = Val(MainTrackBar.Maximum - MainTrackBar.Value + 1) / 100
                    End If
                    If CDbl(PicOption.Text) = 5 Then
                        If MainTrackBar.Value = MainTrackBar.Maximum Then
                            LabelOpacity.Text = "0%"
                        ElseIf MainTrackBar.Value = MainTrackBar.Minimum Then
                            LabelOpacity.Text = "100%"
                        Else
                            LabelOpacity.Text = "" & MainTrackBar.Maximum - MainTrackBar.Value + 1 & "%"
                        End If
                        CreatePic5.Opacity = Val(MainTrackBar.Maximum - MainTrackBar.Value + 1) / 100
                    End If
                    If CDbl(PicOption.Text) = 6 Then
                        If MainTrackBar.Value = MainTrackBar.Maximum Then
                            LabelOpacity.Text = "0%"
                        ElseIf MainTrackBar.Value = MainTrackBar.Minimum Then
                            LabelOpacity.Text = "100%"
                        Else
                            LabelOpacity.Text = "" & MainTrackBar.Maximum - MainTrackBar.Value + 1 & "%"
                        End If
                        CreatePic6.Opacity = Val(MainTrackBar.Maximum - MainTrackBar.Value + 1) / 100
                    End If
                    If CDbl(PicOption.Text) = 7 Then
                        If MainTrackBar.Value = MainTrackBar.Maximum Then
                            LabelOpacity.Text = "0%"
                        ElseIf MainTrackBar.Value = MainTrackBar.Minimum Then
                            LabelOpacity.Text = "100%"
                        Else
                            LabelOpacity.Text = "" & MainTrackBar.Maximum - MainTrackBar.Value + 1 & "%"
                        End If
                        CreatePic7.Opacity = Val(MainTrackBar.Maximum - MainTrackBar.Value + 1) / 100
                    End If
                    If CDbl(PicOption.Text) = 8 Then
                        If MainTrackBar.Value = MainTrackBar.Maximum Then
                            LabelOpacity.Text = "0%"
                        ElseIf MainTrackBar.Value = MainTrackBar.Minimum Then
                            LabelOpacity.Text = "100%"
                        Else
                            LabelOpacity.Text = "" & MainTrackBar.Maximum - MainTrackBar.Value + 1 & "%"
                        End If
                        CreatePic8.Opacity = Val(MainTrackBar.Maximum - MainTrackBar.Value + 1) / 100
                    End If
                    If CDbl(PicOption.Text) = 9 Then
                        If MainTrackBar.Value = MainTrackBar.Maximum Then
                            LabelOpacity.Text = "0%"
                        ElseIf MainTrackBar.Value = MainTrackBar.Minimum Then
                            LabelOpacity.Text = "100%"
                        Else
                            LabelOpacity.Text = "" & MainTrackBar.Maximum - MainTrackBar.Value + 1 & "%"
                        End If
                        CreatePic9.Opacity = Val(MainTrackBar.Maximum - MainTrackBar.Value + 1) / 100
                    End If
                    If CDbl(PicOption.Text) = 10 Then
                        If MainTrackBar.Value = MainTrackBar.Maximum Then
                            LabelOpacity.Text = "0%"
                        ElseIf MainTrackBar.Value = MainTrackBar.Minimum Then
                            LabelOpacity.Text = "100%"
                        Else
                            LabelOpacity.Text = "" & MainTrackBar.Maximum - MainTrackBar.Value + 1 & "%"
                        End If
                        ' Number 10 targets PLAYLISTCOLOR rather than a CreatePic form.
                        PLAYLISTCOLOR.Opacity = Val(MainTrackBar.Maximum - MainTrackBar.Value + 1) / 100
                    End If
                    If CDbl(PicOption.Text) = 11 Then
                        If MainTrackBar.Value = MainTrackBar.Maximum Then
                            LabelOpacity.Text = "0%"
                        ElseIf MainTrackBar.Value = MainTrackBar.Minimum Then
                            LabelOpacity.Text = "100%"
                        Else
                            LabelOpacity.Text = "" & MainTrackBar.Maximum - MainTrackBar.Value + 1 & "%"
                        End If
                        CreatePic11.Opacity = Val(MainTrackBar.Maximum - MainTrackBar.Value + 1) / 100
                    End If
                    If CDbl(PicOption.Text) = 12 Then
                        If MainTrackBar.Value = MainTrackBar.Maximum Then
                            LabelOpacity.Text = "0%"
                        ElseIf MainTrackBar.Value = MainTrackBar.Minimum Then
                            LabelOpacity.Text = "100%"
                        Else
                            LabelOpacity.Text = "" & MainTrackBar.Maximum - MainTrackBar.Value + 1 & "%"
                        End If
                        CreatePic12.Opacity = Val(MainTrackBar.Maximum - MainTrackBar.Value + 1) / 100
                    End If
                    If CDbl(PicOption.Text) = 13 Then
                        If MainTrackBar.Value = MainTrackBar.Maximum Then
                            LabelOpacity.Text = "0%"
                        ElseIf MainTrackBar.Value = MainTrackBar.Minimum Then
                            LabelOpacity.Text = "100%"
                        Else
                            LabelOpacity.Text = "" & MainTrackBar.Maximum - MainTrackBar.Value + 1 & "%"
                        End If
                        CreatePic13.Opacity = Val(MainTrackBar.Maximum - MainTrackBar.Value + 1) / 100
                    End If
                    If CDbl(PicOption.Text) = 14 Then
                        If MainTrackBar.Value = MainTrackBar.Maximum Then
                            LabelOpacity.Text = "0%"
                        ElseIf MainTrackBar.Value = MainTrackBar.Minimum Then
                            LabelOpacity.Text = "100%"
                        Else
                            LabelOpacity.Text = "" & MainTrackBar.Maximum - MainTrackBar.Value + 1 & "%"
                        End If
                        CreatePic14.Opacity = Val(MainTrackBar.Maximum - MainTrackBar.Value + 1) / 100
                    End If
                    If CDbl(PicOption.Text) = 15 Then
                        If MainTrackBar.Value = MainTrackBar.Maximum Then
                            LabelOpacity.Text = "0%"
                        ElseIf MainTrackBar.Value = MainTrackBar.Minimum Then
                            LabelOpacity.Text = "100%"
                        Else
                            LabelOpacity.Text = "" & MainTrackBar.Maximum - MainTrackBar.Value + 1 & "%"
                        End If
                        CreatePic15.Opacity = Val(MainTrackBar.Maximum - MainTrackBar.Value + 1) / 100
                    End If
                    If CDbl(PicOption.Text) = 16 Then
                        If MainTrackBar.Value = MainTrackBar.Maximum Then
                            LabelOpacity.Text = "0%"
                        ElseIf MainTrackBar.Value = MainTrackBar.Minimum Then
                            LabelOpacity.Text = "100%"
                        Else
                            LabelOpacity.Text = "" & MainTrackBar.Maximum - MainTrackBar.Value + 1 & "%"
                        End If
                        CreatePic16.Opacity = Val(MainTrackBar.Maximum - MainTrackBar.Value + 1) / 100
                    End If
                End If
            End If
            If PopOutTxtsRbtn.Checked = True Then
                ' Same rules as the picture frames, with the range 1 to 8. Empty or non-numeric
                ' text also gets the range message.
                If Not IsNumeric(TxtOption.Text) OrElse (CDbl(TxtOption.Text) < 1 Or CDbl(TxtOption.Text) >= 9) Then
                    MsgBox("Enter Pop Out Picture from: 1 - 8" + vbCr + "Entre el Número de la Fotografía Saltante desde el: 1 - 8", MsgBoxStyle.Information)
                Else
                    ' Numbers 1 to 8 map to the CreateText form of the same number, using the same
                    ' label and opacity mapping as the picture branches.
                    If CDbl(TxtOption.Text) = 1 Then
                        If MainTrackBar.Value = MainTrackBar.Maximum Then
                            LabelOpacity.Text = "0%"
                        ElseIf MainTrackBar.Value = MainTrackBar.Minimum Then
                            LabelOpacity.Text = "100%"
                        Else
                            LabelOpacity.Text = "" & MainTrackBar.Maximum - MainTrackBar.Value + 1 & "%"
                        End If
                        ' An exception from any target form ends the whole handler in the outer
                        ' Catch. Any blocks after the failing one do not run on that scroll.
                        CreateText1.Opacity = Val(MainTrackBar.Maximum - MainTrackBar.Value + 1) / 100
                    End If
                    If CDbl(TxtOption.Text) = 2 Then
                        If MainTrackBar.Value = MainTrackBar.Maximum Then
                            LabelOpacity.Text = "0%"
                        ElseIf MainTrackBar.Value = MainTrackBar.Minimum Then
                            LabelOpacity.Text = "100%"
                        Else
                            LabelOpacity.Text = "" & MainTrackBar.Maximum - MainTrackBar.Value + 1 & "%"
                        End If
                        CreateText2.Opacity = Val(MainTrackBar.Maximum - MainTrackBar.Value + 1) / 100
                    End If
                    If CDbl(TxtOption.Text) = 3 Then
                        If MainTrackBar.Value = MainTrackBar.Maximum Then
                            LabelOpacity.Text = "0%"
                        ElseIf MainTrackBar.Value = MainTrackBar.Minimum Then
                            LabelOpacity.Text = "100%"
                        Else
                            LabelOpacity.Text = "" & MainTrackBar.Maximum - MainTrackBar.Value + 1 & "%"
                        End If
                        CreateText3.Opacity = Val(MainTrackBar.Maximum - MainTrackBar.Value + 1) / 100
                    End If
                    If CDbl(TxtOption.Text) = 4 Then
                        If MainTrackBar.Value = MainTrackBar.Maximum Then
                            LabelOpacity.Text = "0%"
                        ElseIf MainTrackBar.Value = MainTrackBar.Minimum Then
                            LabelOpacity.Text = "100%"
                        Else
                            LabelOpacity.Text = "" & MainTrackBar.Maximum - MainTrackBar.Value + 1 & "%"
                        End If
                        CreateText4.Opacity = Val(MainTrackBar.Maximum - MainTrackBar.Value + 1) / 100
                    End If
                    If CDbl(TxtOption.Text) = 5 Then
                        If MainTrackBar.Value = MainTrackBar.Maximum Then
                            LabelOpacity.Text = "0%"
                        ElseIf MainTrackBar.Value = MainTrackBar.Minimum Then
                            LabelOpacity.Text = "100%"
                        Else
                            LabelOpacity.Text = "" & MainTrackBar.Maximum - MainTrackBar.Value + 1 & "%"
                        End If
                        CreateText5.Opacity = Val(MainTrackBar.Maximum - MainTrackBar.Value + 1) / 100
                    End If
                    If CDbl(TxtOption.Text) = 6 Then
                        If MainTrackBar.Value = MainTrackBar.Maximum Then
                            LabelOpacity.Text = "0%"
                        ElseIf MainTrackBar.Value = MainTrackBar.Minimum Then
                            LabelOpacity.Text = "100%"
                        Else
                            LabelOpacity.Text = "" & MainTrackBar.Maximum - MainTrackBar.Value + 1 & "%"
                        End If
                        CreateText6.Opacity = Val(MainTrackBar.Maximum - MainTrackBar.Value + 1) / 100
                    End If
                    If CDbl(TxtOption.Text) = 7 Then
                        If MainTrackBar.Value = MainTrackBar.Maximum Then
                            LabelOpacity.Text = "0%"
                        ElseIf MainTrackBar.Value = MainTrackBar.Minimum Then
                            LabelOpacity.Text = "100%"
                        Else
                            LabelOpacity.Text = "" & MainTrackBar.Maximum - MainTrackBar.Value + 1 & "%"
                        End If
                        CreateText7.Opacity = Val(MainTrackBar.Maximum - MainTrackBar.Value + 1) / 100
                    End If
                    If CDbl(TxtOption.Text) = 8 Then
                        If MainTrackBar.Value = MainTrackBar.Maximum Then
                            LabelOpacity.Text = "0%"
                        ElseIf MainTrackBar.Value = MainTrackBar.Minimum Then
                            LabelOpacity.Text = "100%"
                        Else
                            LabelOpacity.Text = "" & MainTrackBar.Maximum - MainTrackBar.Value + 1 & "%"
                        End If
                        CreateText8.Opacity = Val(MainTrackBar.Maximum - MainTrackBar.Value + 1) / 100
                    End If
                End If
            End If
        Catch ex As Exception : End Try

    End Sub

    ''' <summary>
    ''' The close button only calls Close, so the fade-out in FormClosing runs before the window
    ''' goes away.
    ''' </summary>
    Private Sub ScanClose_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles ScanClose.Click
        Try
            ' Close raises FormClosing, which runs the fade loop below on the UI thread before the
            ' form is destroyed.
            Me.Close()
        Catch ex As Exception : End Try

    End Sub

    ''' <summary>
    ''' The handler never sets e.Cancel, so the close always goes ahead after the fade. The fade
    ''' blocks the UI thread for nine steps of 50 ms, about 450 ms.
    ''' </summary>
    Private Sub FormOpacity_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' The steps are 90, 80, ..., 10. After the pass at 10 the counter becomes 0 and the
            ' Loop While test ends the loop, so the last opacity set is 0.1.
            Dim i As Integer = 90
            Do
                Opacity = i / 100
                ' The Sleep below blocks the message loop, so Refresh forces a repaint at each
                ' opacity step instead of waiting for queued paints.
                Refresh()
                Threading.Thread.Sleep(50)
                i = i - 10
            Loop While i >= 10
        Catch ex As Exception : End Try
    End Sub

    ''' <summary>
    ''' The fade-in runs inside Load on the UI thread, with one 100 ms sleep per step.
    ''' </summary>
    Private Sub FormOpacity_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            AllowTransparency = True
            ' With AllowTransparency on, pixels painted exactly in the TransparencyKey colour,
            ' here black, are drawn transparent and pass mouse clicks through to whatever lies
            ' beneath.
            TransparencyKey = Color.Black
            Dim j As Double = 0
            ' The first pass sets Opacity to 0. Repeated 0.1 additions are not exact tenths in
            ' floating point, so the later values of j only approximate 0.1, 0.2 and so on. The
            ' upper bound of 1.1 keeps a pass with j near 1.1 inside the loop.
            Do
                Opacity = j
                Refresh()
                Threading.Thread.Sleep(100)
                j = j + 0.1
            Loop While j <= 1.1
        Catch : End Try
    End Sub

    ''' <summary>
    ''' Only the left button drags the window. Any other movement just records the cursor position
    ''' as the next anchor.
    ''' </summary>
    Private Sub FormOpacity_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Try
            ' The delta is the current cursor position minus the anchor, both in the form's client
            ' coordinates.
            Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If (e.Button = Windows.Forms.MouseButtons.Left) Then
                ' calculate the difference between the current and last
                ' mouse positions and move the form accordingly
                Location += delta
                ' Once the form has moved by delta, the cursor sits back at the anchor in client
                ' coordinates, and e.Location - delta is exactly the old mPrevPos. The anchor
                ' therefore stays fixed during a drag. For example, grabbing at (10,10) and moving
                ' to (15,12) moves the form by (5,2) and leaves the anchor at (10,10).
                mPrevPos = e.Location - delta
            Else
                ' save the current position for the next movement
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' This repeats the form's drag logic, so the window can also be dragged by ScanBtn. Here e is
    ''' relative to the button, not the form. A control that gets a mouse-down captures the mouse,
    ''' so a drag that begins on the button keeps reporting to this handler, and the shared anchor
    ''' stays in the button's coordinates.
    ''' </summary>
    Private Sub ScanBtn_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ScanBtn.MouseMove
        Try
            Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If (e.Button = Windows.Forms.MouseButtons.Left) Then
                ' Moving the form also moves the button by the same delta, so the anchor logic
                ' works exactly as it does for the form surface.
                Location += delta
                mPrevPos = e.Location - delta
            Else
                ' Any movement over the button without the left button resets the shared anchor in
                ' button coordinates. Moving onto the form resets it again in form coordinates
                ' before a drag can start there.
                mPrevPos = e.Location
            End If
        Catch : End Try

    End Sub

    ''' <summary>
    ''' Clicking MesgFont only minimizes this window; it makes no font change.
    ''' </summary>
    Private Sub MesgFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MesgFont.Click
        Try
            Me.WindowState = FormWindowState.Minimized
        Catch ex As Exception : End Try

    End Sub

    ''' <summary>
    ''' Clicking MesgColor only minimizes the window, the same as MesgFont and MinimzwWidg.
    ''' </summary>
    Private Sub MesgColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MesgColor.Click
        Try
            Me.WindowState = FormWindowState.Minimized
        Catch ex As Exception : End Try
    End Sub
    ''' <summary>
    ''' The plain minimize control. Two other controls share this exact effect.
    ''' </summary>
    Private Sub MinimzwWidg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinimzwWidg.Click
        Try
            Me.WindowState = FormWindowState.Minimized
        Catch : End Try
    End Sub

    ''' <summary>
    ''' Every key press on this form goes to CPlayer's key routine, so player shortcuts keep working
    ''' while this window has focus.
    ''' </summary>
    Private Sub FormOpacity_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' The key event arguments are not passed on, so keydwnRoutine gets no information from
            ' this event about which key was pressed.
            CPlayer.keydwnRoutine()
        Catch ex As Exception : End Try
    End Sub
End Class
