' Runs this picture form's frame: four edge panels that a timer grows or shrinks according to
' PictureFrameSizer's checkboxes, optionally together with the same four panels on the other
' CreatePic forms and on PLAYLISTCOLOR. The panels can also be recoloured, double-clicked to
' restore PelneliaSelect, or dragged to move the form. The FrontRightPic picture box accepts a
' dropped image file and scales it to 320x240. It also fades this form on hover, and its click
' fades this form together with CreatePic5 when one of CreatePic5's views is showing. Panel3 and
' Panel4 dragging share the mPrevPos field, and every handler wraps its work in a Try with an
' empty Catch, so failures pass silently.
Partial Public Class CreatePic12
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each tick nudges the frame edges by 2 pixels: Panel1 and Panel3 by width, Panel2 and Panel4
    ''' by height. With both Inc and Reduc checked, this form's own changes cancel out.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        ' If any assignment throws, the Catch ends the tick at that point, so forms earlier in the
        ' lists keep this tick's 2-pixel change and later ones do not; the next tick does not make
        ' up the difference.
        Try
            ' Example with only Inc checked: a Panel1 width of 20 becomes 22 on this tick and 24
            ' on the next, and the other forms are left alone. When ResizeIFramesAll is checked,
            ' this block and the next are skipped, so this form is changed only once, by the
            ' blocks further down.
            If PictureFrameSizer.ResizeIFrameInc.Checked = True And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                Panel1.Width = (Panel1.Width) + 2
                Panel2.Height = (Panel2.Height) + 2
                Panel3.Width = (Panel3.Width) + 2
                Panel4.Height = (Panel4.Height) + 2
            End If
            If PictureFrameSizer.ResizeIFrameReduc.Checked = True And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                Panel1.Width = (Panel1.Width) - 2
                Panel2.Height = (Panel2.Height) - 2
                Panel3.Width = (Panel3.Width) - 2
                Panel4.Height = (Panel4.Height) - 2

            End If
            ' With ResizeIFramesAll checked, this form and fifteen other forms shrink in the same
            ' tick. The list and the one in the Inc block below must name the same forms, or the
            ' two directions would drift apart between forms.
            If PictureFrameSizer.ResizeIFramesAll.Checked = True And PictureFrameSizer.ResizeIFrameReduc.Checked = True Then
                Panel1.Width = (Panel1.Width) - 2
                Panel2.Height = (Panel2.Height) - 2
                Panel3.Width = (Panel3.Width) - 2
                Panel4.Height = (Panel4.Height) - 2
                ' Each form is reached through its class name, so the change goes to that form's
                ' default instance. CreatePic10 is not in this list, and PLAYLISTCOLOR takes its
                ' place.
                CreatePic2.Panel1.Width = (CreatePic2.Panel1.Width) - 2
                CreatePic2.Panel2.Height = (CreatePic2.Panel2.Height) - 2
                CreatePic2.Panel3.Width = (CreatePic2.Panel3.Width) - 2
                CreatePic2.Panel4.Height = (CreatePic2.Panel4.Height) - 2
                CreatePic3.Panel1.Width = (CreatePic3.Panel1.Width) - 2
                CreatePic3.Panel2.Height = (CreatePic3.Panel2.Height) - 2
                CreatePic3.Panel3.Width = (CreatePic3.Panel3.Width) - 2
                CreatePic3.Panel4.Height = (CreatePic3.Panel4.Height) - 2
                CreatePic4.Panel1.Width = (CreatePic4.Panel1.Width) - 2
                CreatePic4.Panel2.Height = (CreatePic4.Panel2.Height) - 2
                CreatePic4.Panel3.Width = (CreatePic4.Panel3.Width) - 2
                CreatePic4.Panel4.Height = (CreatePic4.Panel4.Height) - 2
                CreatePic5.Panel1.Width = (CreatePic5.Panel1.Width) - 2
                CreatePic5.Panel2.Height = (CreatePic5.Panel2.Height) - 2
                CreatePic5.Panel3.Width = (CreatePic5.Panel3.Width) - 2
                CreatePic5.Panel4.Height = (CreatePic5.Panel4.Height) - 2
                CreatePic6.Panel1.Width = (CreatePic6.Panel1.Width) - 2
                CreatePic6.Panel2.Height = (CreatePic6.Panel2.Height) - 2
                CreatePic6.Panel3.Width = (CreatePic6.Panel3.Width) - 2
                CreatePic6.Panel4.Height = (CreatePic6.Panel4.Height) - 2
                CreatePic7.Panel1.Width = (CreatePic7.Panel1.Width) - 2
                CreatePic7.Panel2.Height = (CreatePic7.Panel2.Height) - 2
                CreatePic7.Panel3.Width = (CreatePic7.Panel3.Width) - 2
                CreatePic7.Panel4.Height = (CreatePic7.Panel4.Height) - 2
                CreatePic8.Panel1.Width = (CreatePic8.Panel1.Width) - 2
                CreatePic8.Panel2.Height = (CreatePic8.Panel2.Height) - 2
                CreatePic8.Panel3.Width = (CreatePic8.Panel3.Width) - 2
                CreatePic8.Panel4.Height = (CreatePic8.Panel4.Height) - 2
                CreatePic9.Panel1.Width = (CreatePic9.Panel1.Width) - 2
                CreatePic9.Panel2.Height = (CreatePic9.Panel2.Height) - 2
                CreatePic9.Panel3.Width = (CreatePic9.Panel3.Width) - 2
                CreatePic9.Panel4.Height = (CreatePic9.Panel4.Height) - 2

                PLAYLISTCOLOR.Panel1.Width = (PLAYLISTCOLOR.Panel1.Width) - 2
                PLAYLISTCOLOR.Panel2.Height = (PLAYLISTCOLOR.Panel2.Height) - 2
                PLAYLISTCOLOR.Panel3.Width = (PLAYLISTCOLOR.Panel3.Width) - 2
                PLAYLISTCOLOR.Panel4.Height = (PLAYLISTCOLOR.Panel4.Height) - 2

                CreatePic11.Panel1.Width = (CreatePic11.Panel1.Width) - 2
                CreatePic11.Panel2.Height = (CreatePic11.Panel2.Height) - 2
                CreatePic11.Panel3.Width = (CreatePic11.Panel3.Width) - 2
                CreatePic11.Panel4.Height = (CreatePic11.Panel4.Height) - 2

                CreatePic1.Panel1.Width = (CreatePic1.Panel1.Width) - 2
                CreatePic1.Panel2.Height = (CreatePic1.Panel2.Height) - 2
                CreatePic1.Panel3.Width = (CreatePic1.Panel3.Width) - 2
                CreatePic1.Panel4.Height = (CreatePic1.Panel4.Height) - 2
                CreatePic13.Panel1.Width = (CreatePic13.Panel1.Width) - 2
                CreatePic13.Panel2.Height = (CreatePic13.Panel2.Height) - 2
                CreatePic13.Panel3.Width = (CreatePic13.Panel3.Width) - 2
                CreatePic13.Panel4.Height = (CreatePic13.Panel4.Height) - 2
                CreatePic14.Panel1.Width = (CreatePic14.Panel1.Width) - 2
                CreatePic14.Panel2.Height = (CreatePic14.Panel2.Height) - 2
                CreatePic14.Panel3.Width = (CreatePic14.Panel3.Width) - 2
                CreatePic14.Panel4.Height = (CreatePic14.Panel4.Height) - 2
                CreatePic15.Panel1.Width = (CreatePic15.Panel1.Width) - 2
                CreatePic15.Panel2.Height = (CreatePic15.Panel2.Height) - 2
                CreatePic15.Panel3.Width = (CreatePic15.Panel3.Width) - 2
                CreatePic15.Panel4.Height = (CreatePic15.Panel4.Height) - 2
                CreatePic16.Panel1.Width = (CreatePic16.Panel1.Width) - 2
                CreatePic16.Panel2.Height = (CreatePic16.Panel2.Height) - 2
                CreatePic16.Panel3.Width = (CreatePic16.Panel3.Width) - 2
                CreatePic16.Panel4.Height = (CreatePic16.Panel4.Height) - 2

            End If
            ' Mirror of the Reduc block above with +2 instead of -2. Any form added to or removed
            ' from one list needs the same change in the other.
            If PictureFrameSizer.ResizeIFramesAll.Checked = True And PictureFrameSizer.ResizeIFrameInc.Checked = True Then
                Panel1.Width = (Panel1.Width) + 2
                Panel2.Height = (Panel2.Height) + 2
                Panel3.Width = (Panel3.Width) + 2
                Panel4.Height = (Panel4.Height) + 2
                CreatePic2.Panel1.Width = (CreatePic2.Panel1.Width) + 2
                CreatePic2.Panel2.Height = (CreatePic2.Panel2.Height) + 2
                CreatePic2.Panel3.Width = (CreatePic2.Panel3.Width) + 2
                CreatePic2.Panel4.Height = (CreatePic2.Panel4.Height) + 2
                CreatePic3.Panel1.Width = (CreatePic3.Panel1.Width) + 2
                CreatePic3.Panel2.Height = (CreatePic3.Panel2.Height) + 2
                CreatePic3.Panel3.Width = (CreatePic3.Panel3.Width) + 2
                CreatePic3.Panel4.Height = (CreatePic3.Panel4.Height) + 2
                CreatePic4.Panel1.Width = (CreatePic4.Panel1.Width) + 2
                CreatePic4.Panel2.Height = (CreatePic4.Panel2.Height) + 2
                CreatePic4.Panel3.Width = (CreatePic4.Panel3.Width) + 2
                CreatePic4.Panel4.Height = (CreatePic4.Panel4.Height) + 2
                CreatePic5.Panel1.Width = (CreatePic5.Panel1.Width) + 2
                CreatePic5.Panel2.Height = (CreatePic5.Panel2.Height) + 2
                CreatePic5.Panel3.Width = (CreatePic5.Panel3.Width) + 2
                CreatePic5.Panel4.Height = (CreatePic5.Panel4.Height) + 2
                CreatePic6.Panel1.Width = (CreatePic6.Panel1.Width) + 2
                CreatePic6.Panel2.Height = (CreatePic6.Panel2.Height) + 2
                CreatePic6.Panel3.Width = (CreatePic6.Panel3.Width) + 2
                CreatePic6.Panel4.Height = (CreatePic6.Panel4.Height) + 2
                CreatePic7.Panel1.Width = (CreatePic7.Panel1.Width) + 2
                CreatePic7.Panel2.Height = (CreatePic7.Panel2.Height) + 2
                CreatePic7.Panel3.Width = (CreatePic7.Panel3.Width) + 2
                CreatePic7.Panel4.Height = (CreatePic7.Panel4.Height) + 2
                CreatePic8.Panel1.Width = (CreatePic8.Panel1.Width) + 2
                CreatePic8.Panel2.Height = (CreatePic8.Panel2.Height) + 2
                CreatePic8.Panel3.Width = (CreatePic8.Panel3.Width) + 2
                CreatePic8.Panel4.Height = (CreatePic8.Panel4.Height) + 2
                CreatePic9.Panel1.Width = (CreatePic9.Panel1.Width) + 2
                CreatePic9.Panel2.Height = (CreatePic9.Panel2.Height) + 2
                CreatePic9.Panel3.Width = (CreatePic9.Panel3.Width) + 2
                CreatePic9.Panel4.Height = (CreatePic9.Panel4.Height) + 2

                PLAYLISTCOLOR.Panel1.Width = (PLAYLISTCOLOR.Panel1.Width) + 2
                PLAYLISTCOLOR.Panel2.Height = (PLAYLISTCOLOR.Panel2.Height) + 2
                PLAYLISTCOLOR.Panel3.Width = (PLAYLISTCOLOR.Panel3.Width) + 2
                PLAYLISTCOLOR.Panel4.Height = (PLAYLISTCOLOR.Panel4.Height) + 2

                CreatePic11.Panel1.Width = (CreatePic11.Panel1.Width) + 2
                CreatePic11.Panel2.Height = (CreatePic11.Panel2.Height) + 2
                CreatePic11.Panel3.Width = (CreatePic11.Panel3.Width) + 2
                CreatePic11.Panel4.Height = (CreatePic11.Panel4.Height) + 2

                CreatePic1.Panel1.Width = (CreatePic1.Panel1.Width) + 2
                CreatePic1.Panel2.Height = (CreatePic1.Panel2.Height) + 2
                CreatePic1.Panel3.Width = (CreatePic1.Panel3.Width) + 2
                CreatePic1.Panel4.Height = (CreatePic1.Panel4.Height) + 2
                CreatePic13.Panel1.Width = (CreatePic13.Panel1.Width) + 2
                CreatePic13.Panel2.Height = (CreatePic13.Panel2.Height) + 2
                CreatePic13.Panel3.Width = (CreatePic13.Panel3.Width) + 2
                CreatePic13.Panel4.Height = (CreatePic13.Panel4.Height) + 2
                CreatePic14.Panel1.Width = (CreatePic14.Panel1.Width) + 2
                CreatePic14.Panel2.Height = (CreatePic14.Panel2.Height) + 2
                CreatePic14.Panel3.Width = (CreatePic14.Panel3.Width) + 2
                CreatePic14.Panel4.Height = (CreatePic14.Panel4.Height) + 2
                CreatePic15.Panel1.Width = (CreatePic15.Panel1.Width) + 2
                CreatePic15.Panel2.Height = (CreatePic15.Panel2.Height) + 2
                CreatePic15.Panel3.Width = (CreatePic15.Panel3.Width) + 2
                CreatePic15.Panel4.Height = (CreatePic15.Panel4.Height) + 2
                CreatePic16.Panel1.Width = (CreatePic16.Panel1.Width) + 2
                CreatePic16.Panel2.Height = (CreatePic16.Panel2.Height) + 2
                CreatePic16.Panel3.Width = (CreatePic16.Panel3.Width) + 2
                CreatePic16.Panel4.Height = (CreatePic16.Panel4.Height) + 2

            End If
        Catch

        End Try
    End Sub


    Private Sub Panel3_Click1(sender As System.Object, e As System.EventArgs) Handles Panel3.Click

        Try
            ' Fades this form from 0.8 to 0.1 opacity in eight steps of 50 ms each. Thread.Sleep
            ' runs on the UI thread, so the form takes no input for about 400 ms. The form is left
            ' at 0.1 when the loop ends.
            Dim opac As Integer = 80
            Do While opac >= 10
                Me.Opacity = opac / 100
                Me.Refresh()

                System.Threading.Thread.Sleep(50)
                opac = opac - 10
            Loop

        Catch ex As Exception

        End Try

    End Sub


    Private Sub Panel3_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseDoubleClick
        Try
            ' Clicking any frame edge twice brings PelneliaSelect back from minimised or maximised.
            PelneliaSelect.WindowState = FormWindowState.Normal
        Catch

        End Try
    End Sub

    Private Sub Panel3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseMove
        Try
            ' Offset of the pointer from the last remembered point, measured in Panel3's own
            ' coordinates. Example: mPrevPos (10,10) and a pointer at (15,12) give a delta of
            ' (5,2).
            Dim delta As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                ' The panel moves with the form, so after this move the pointer sits back near its
                ' old spot relative to the panel.
                Me.Location += delta
                ' This works out to the old mPrevPos, since e.Location minus the delta is the
                ' previous point, so the anchor stays fixed for the whole drag. Panel4_MouseMove
                ' writes the same field.
                mPrevPos = e.Location - delta
            Else
                ' With no left button held, the anchor just follows the pointer, so a drag that
                ' starts later measures from where the press happened.
                mPrevPos = e.Location
            End If
        Catch

        End Try
    End Sub


    Private Sub Panel4_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseDoubleClick
        Try
            ' On Cancel the panels keep their look. Reset returns the dialog to its default
            ' colour, so the next time it opens it does not show the last pick.
            If ColorDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            End If
            ' A background image is drawn over BackColor, so it is cleared first to let the chosen
            ' colour show on all four edges.
            Panel1.BackgroundImage = Nothing
            Panel2.BackgroundImage = Nothing
            Panel3.BackgroundImage = Nothing
            Panel4.BackgroundImage = Nothing
            Panel1.BackColor = ColorDialog1.Color
            Panel2.BackColor = ColorDialog1.Color
            Panel3.BackColor = ColorDialog1.Color
            Panel4.BackColor = ColorDialog1.Color

        Catch

        End Try
    End Sub

    Private Sub Panel4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseMove
        Try
            ' Same anchor logic as Panel3_MouseMove, reading and writing the shared mPrevPos
            ' field.
            Dim delta As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += delta
                ' CreatePic5 is moved by the same delta, so the two forms keep their relative
                ' positions while Panel4 is dragged.
                CreatePic5.Location += delta
                mPrevPos = e.Location - delta
            Else
                mPrevPos = e.Location
            End If
        Catch

        End Try
    End Sub

    Private Sub CreatePictureBox1_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseUp
        Try
            ' Press and release test the same checkbox to choose which flag to use. If
            ' ChangeFrameSize is toggled between a press and its release, the flag set on press is
            ' never cleared here.
            If PictureFrameSizer.ChangeFrameSize.Checked = True Then
                _mouseDown = False
                ' The HSplit cursor is set on release as well as on press, so the form keeps that
                ' cursor while in frame-size mode.
                Me.Cursor = Cursors.HSplit
            Else
                down = False
            End If

        Catch

        End Try
    End Sub

    Private Sub CreatePictureBox1_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDown
        Try
            ' Frame-size mode sets _mouseDown; otherwise down is set. MouseUp clears whichever
            ' flag matches the current checkbox state.
            If PictureFrameSizer.ChangeFrameSize.Checked = True Then
                _mouseDown = True
                Me.Cursor = Cursors.HSplit
            Else
                down = True
            End If
        Catch

        End Try
    End Sub
    Private Sub PictureBox8_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles FrontRightPic.DragDrop
        Try

            Dim FileToAdd As String

            ' Only file drops are handled; any other dragged data is ignored.
            If e.Data.GetDataPresent(DataFormats.FileDrop) = True Then
                ' GetData returns Object, which is converted to a string array here. Only the
                ' first path is used, so extra dropped files are ignored.
                Dim TheListOfFiles() As String = e.Data.GetData(DataFormats.FileDrop)
                FileToAdd = TheListOfFiles(0)


                ' Kept so the picture that was showing before the drop can be disposed once the
                ' new one has replaced it.
                Dim oldImage As Image = FrontRightPic.Image
                ' The next line reads FrontRightPic.Image, so it depends on this call having
                ' loaded the file. A file that is not a readable image throws, the Catch swallows
                ' it, and the scaled copy is skipped.
                FrontRightPic.Load(FileToAdd)
                Dim NewSize As New Size(320, 240)
                ' Builds a new bitmap scaled to exactly 320x240 from the loaded image, whatever
                ' its aspect ratio, so the picture can be stretched.
                Dim NewImage As New Bitmap(FrontRightPic.Image, NewSize)
                ' Only sets the bitmap's DPI metadata (320 horizontal, 240 vertical); the pixel
                ' size stays 320x240.
                NewImage.SetResolution(320.0F, 240.0F)
                Dim loadedImage As Image = FrontRightPic.Image
                Me.FrontRightPic.Image = NewImage
                ' The full-size image from Load is no longer shown once the scaled copy is
                ' assigned, so it is disposed at this point.
                loadedImage.Dispose()
                ' Its loading and error pictures are kept for later loads, so they are not disposed.
                If oldImage IsNot Nothing AndAlso oldImage IsNot FrontRightPic.InitialImage AndAlso oldImage IsNot FrontRightPic.ErrorImage Then
                    oldImage.Dispose()
                End If

            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub PictureBox8_MouseHover(sender As Object, e As System.EventArgs) Handles FrontRightPic.MouseHover
        Try
            ' Same eight-step fade as Panel3's click, from 0.8 to 0.1 over about 400 ms, triggered
            ' when the pointer rests on FrontRightPic.
            Dim opac As Integer = 80
            Do While opac >= 10
                Me.Opacity = opac / 100
                Me.Refresh()

                System.Threading.Thread.Sleep(50)
                opac = opac - 10
            Loop

        Catch ex As Exception

        End Try
    End Sub

    Private Sub PictureBox8_MouseLeave(sender As Object, e As System.EventArgs) Handles FrontRightPic.MouseLeave
        Try

            ' Steps opacity up by 0.1 every 50 ms, starting from 0 and stopping once the value
            ' passes 1.1. The form therefore flashes fully transparent first and spends about 600
            ' ms climbing back up.
            Dim i4 As Double = 0
            Do

                Me.Opacity = i4
                Me.Refresh()
                System.Threading.Thread.Sleep(50)
                i4 = i4 + 0.1
            Loop While i4 <= 1.1
            ' WinForms clamps Form.Opacity to the range 0 to 1, so this value and the last loop
            ' steps above 1 all leave the form fully opaque.
            Me.Opacity = 100

        Catch ex As Exception

        End Try
    End Sub

    Private Sub PictureBox8_Click(sender As System.Object, e As System.EventArgs) Handles FrontRightPic.Click
        Try
            ' The ElseIf chain checks CreatePic5's views in a fixed order, and only the first
            ' visible one matters. Every branch does the same thing, and if none of these views is
            ' visible the click does nothing. In each branch, both forms fade from 0.9 to 0.1 in
            ' nine 50 ms steps, this form is hidden, and CreatePic5 is made opaque again.
            If CreatePic5.WebPreviewDisplay.Visible = True Then
                Dim opac As Integer = 90
                Do While opac >= 10
                    Me.Opacity = opac / 100
                    Me.Refresh()
                    CreatePic5.Opacity = opac / 100
                    CreatePic5.Refresh()
                    System.Threading.Thread.Sleep(50)
                    opac = opac - 10
                Loop
                ' The form is hidden rather than closed, and its opacity stays at 0.1. If it is
                ' shown again it stays faint until something such as the MouseLeave fade raises
                ' the opacity.
                Me.Visible = False
                ' The value 100 clamps to full opacity, so CreatePic5 stays on screen at full
                ' strength while this form disappears.
                CreatePic5.Opacity = 100

            ElseIf CreatePic5.cmplayer1.Visible = True Then
                Dim opac As Integer = 90
                Do While opac >= 10
                    Me.Opacity = opac / 100
                    Me.Refresh()
                    CreatePic5.Opacity = opac / 100
                    CreatePic5.Refresh()
                    System.Threading.Thread.Sleep(50)
                    opac = opac - 10
                Loop
                Me.Visible = False
                CreatePic5.Opacity = 100

            ElseIf CreatePic5.SpeechModule.Visible = True Then
                Dim opac As Integer = 90
                Do While opac >= 10
                    Me.Opacity = opac / 100
                    Me.Refresh()
                    CreatePic5.Opacity = opac / 100
                    CreatePic5.Refresh()
                    System.Threading.Thread.Sleep(50)
                    opac = opac - 10
                Loop
                Me.Visible = False
                CreatePic5.Opacity = 100

            ElseIf CreatePic5.CategorySelection.Visible = True Then
                Dim opac As Integer = 90
                Do While opac >= 10
                    Me.Opacity = opac / 100
                    Me.Refresh()
                    CreatePic5.Opacity = opac / 100
                    CreatePic5.Refresh()
                    System.Threading.Thread.Sleep(50)
                    opac = opac - 10
                Loop
                Me.Visible = False
                CreatePic5.Opacity = 100

            ElseIf CreatePic5.CategorySelection2.Visible = True Then
                Dim opac As Integer = 90
                Do While opac >= 10
                    Me.Opacity = opac / 100
                    Me.Refresh()
                    CreatePic5.Opacity = opac / 100
                    CreatePic5.Refresh()
                    System.Threading.Thread.Sleep(50)
                    opac = opac - 10
                Loop
                Me.Visible = False
                CreatePic5.Opacity = 100

            ElseIf CreatePic5.CategorySelection3.Visible = True Then
                Dim opac As Integer = 90
                Do While opac >= 10
                    Me.Opacity = opac / 100
                    Me.Refresh()
                    CreatePic5.Opacity = opac / 100
                    CreatePic5.Refresh()
                    System.Threading.Thread.Sleep(50)
                    opac = opac - 10
                Loop
                Me.Visible = False
                CreatePic5.Opacity = 100

            ElseIf CreatePic5.CategorySelection4.Visible = True Then
                Dim opac As Integer = 90
                Do While opac >= 10
                    Me.Opacity = opac / 100
                    Me.Refresh()
                    CreatePic5.Opacity = opac / 100
                    CreatePic5.Refresh()
                    System.Threading.Thread.Sleep(50)
                    opac = opac - 10
                Loop
                Me.Visible = False
                CreatePic5.Opacity = 100

            ElseIf CreatePic5.MyPicturesDisplay.Visible = True Then
                Dim opac As Integer = 90
                Do While opac >= 10
                    Me.Opacity = opac / 100
                    Me.Refresh()
                    CreatePic5.Opacity = opac / 100
                    CreatePic5.Refresh()
                    System.Threading.Thread.Sleep(50)
                    opac = opac - 10
                Loop
                Me.Visible = False
                CreatePic5.Opacity = 100

            ElseIf CreatePic5.PelneliaFileExplorer.Visible = True Then
                Dim opac As Integer = 90
                Do While opac >= 10
                    Me.Opacity = opac / 100
                    Me.Refresh()
                    CreatePic5.Opacity = opac / 100
                    CreatePic5.Refresh()
                    System.Threading.Thread.Sleep(50)
                    opac = opac - 10
                Loop
                Me.Visible = False
                CreatePic5.Opacity = 100

            ElseIf CreatePic5.PDFdocumentViewer.Visible = True Then
                Dim opac As Integer = 90
                Do While opac >= 10
                    Me.Opacity = opac / 100
                    Me.Refresh()
                    CreatePic5.Opacity = opac / 100
                    CreatePic5.Refresh()
                    System.Threading.Thread.Sleep(50)
                    opac = opac - 10
                Loop
                Me.Visible = False
                CreatePic5.Opacity = 100

            End If
        Catch ex As Exception

        End Try
    End Sub

End Class
