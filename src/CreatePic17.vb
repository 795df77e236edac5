''' <summary>
''' A picture-frame form: its picture box takes a dropped image file and shows it as a 320 by 240
''' copy, and the form fades in on load and out on close. The form can be dragged by the picture,
''' the form surface or Panel4. The Panel1 and Panel2 borders resize it through timers: Timer2 for
''' width and Timer3 for height, working from cursor and form positions stored in alx, clx, alxH and
''' clxh by sync and sync2, while Timer4 steps border panel sizes by 2 pixels on this form and,
''' optionally, on the other CreatePic forms and PLAYLISTCOLOR. Options on PictureFrameSizer choose
''' which of these modes the mouse handlers use. Timer5 polls cmplayer1 and, once playback stops,
''' either replays a saved URL or picks a random entry from PlayerControl.ListBox3.
''' </summary>
Public Class CreatePic17

    ''' <summary>
    ''' Only a file-drop payload sets an effect; for anything else Effect stays None, the cursor
    ''' shows a refusal and DragDrop never fires.
    ''' </summary>
    Private Sub CreatePictureBox1_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragEnter
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Fades the form from 90% to 10% opacity in nine 100 ms steps, about 0.9 s that block the UI
    ''' thread, then swaps in the FinalArt2 resource and offers a font dialog.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDoubleClick
        Try
            ' Refresh is needed on each step because Sleep holds the message loop, so without it
            ' the intermediate opacities would never be painted.
            For ops As Integer = 90 To 10 Step -10
                Me.Opacity = ops / 100
                Me.Refresh()
                Threading.Thread.Sleep(100)
            Next
            Me.Opacity = 100
            CreatePictureBox1.Image = My.Resources.FinalArt2
            ' Cancel resets the dialog so its next opening starts from defaults; any other result
            ' applies the chosen font to CPlayer.ChordsDJList1.
            If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                FontDialog1.Reset()
            Else
                CPlayer.ChordsDJList1.Font = FontDialog1.Font
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Two modes, chosen by PictureFrameSizer.ChangeFrameSize. In size mode the form's width and
    ''' height follow the client X and Y of the cursor while _mouseDown is set, and otherwise the
    ''' cursor shape signals the edges. In move mode a left-button drag moves the form.
    ''' </summary>
    Private Sub CreatePic17_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Try
            If PictureFrameSizer.ChangeFrameSize.Checked = True Then
                If _mouseDown Then
                    Me.Width = e.X
                Else
                    ' The edge zone is the last 3 pixels: with a width of 300, any X from 297 up
                    ' shows the VSplit cursor.
                    If e.X >= Me.Width - 3 Then
                        Me.Cursor = Cursors.VSplit
                    Else
                        Me.Cursor = Cursors.Default
                    End If
                End If
                If _mouseDown Then
                    Me.Height = e.Y
                Else
                    ' The height test runs after the width test, so in the bottom-right corner
                    ' HSplit wins; away from the bottom edge the cursor chosen by the width test
                    ' is kept.
                    If e.Y >= Me.Height - 3 Then
                        Me.Cursor = Cursors.HSplit
                    Else
                        Me.Cursor = Me.Cursor
                    End If
                End If
            Else
                ' mDelta is the cursor's offset from the grab point mPrevPos, both in client
                ' coordinates of the control that raised the event.
                Dim mDelta As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
                If (e.Button = MouseButtons.Left) Then
                    Me.Cursor = Cursors.Cross
                    ' Moving the form by mDelta carries the grab point back under the cursor.
                    Me.Location = Me.Location + mDelta
                    ' e.Location minus mDelta equals the old mPrevPos, so the grab point stays
                    ' fixed for the whole drag. For example, with mPrevPos (10,10) and the cursor
                    ' at (15,12), the form moves by (5,2) and mPrevPos stays (10,10).
                    Me.mPrevPos = e.Location - mDelta
                Else
                    ' With no button held, the grab point tracks the cursor, so the first move
                    ' after a press starts from a zero delta and the form does not jump.
                    Me.mPrevPos = e.Location
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Turns on the layered window so Opacity takes effect and enables drops on the picture box. It
    ''' then fades in by 0.1 opacity steps 50 ms apart at the designer size, and only afterwards
    ''' shrinks the form to 23 by 23 pixels.
    ''' </summary>
    Private Sub CreatePic17_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.AllowTransparency = True
            CreatePictureBox1.AllowDrop = True
            For index = 0 To 1.1 Step 0.1
                Me.Opacity = index
                Me.Refresh()
                Threading.Thread.Sleep(50)
            Next
            Me.Size = New Size(23, 23)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Unchecks CPlayer.VideoScreen2 before fading, so the check box is cleared even if the fade
    ''' throws. The fade runs from 90% to 10% in 50 ms steps, about 0.45 s, and the close is never
    ''' cancelled.
    ''' </summary>
    Private Sub CreatePic17_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            CPlayer.VideoScreen2.CheckState = CheckState.Unchecked
            For index = 90 To 10 Step -10
                Me.Opacity = index / 100
                Me.Refresh()
                Threading.Thread.Sleep(50)
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same logic as the form's MouseMove, repeated for the picture box because mouse events over
    ''' the box go to the box and not to the form beneath it. Coordinates here are relative to the
    ''' picture box.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseMove
        Try
            If PictureFrameSizer.ChangeFrameSize.Checked = True Then
                If _mouseDown Then
                    Me.Width = e.X
                Else
                    If e.X >= Me.Width - 3 Then
                        Me.Cursor = Cursors.VSplit
                    Else
                        Me.Cursor = Cursors.Default
                    End If
                End If
                If _mouseDown Then
                    Me.Height = e.Y
                Else
                    If e.Y >= Me.Height - 3 Then
                        Me.Cursor = Cursors.HSplit
                    Else
                        Me.Cursor = Me.Cursor
                    End If
                End If
            Else
                Dim mDelta As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
                If (e.Button = MouseButtons.Left) Then
                    Me.Cursor = Cursors.Cross
                    Me.Location = Me.Location + mDelta
                    Me.mPrevPos = e.Location - mDelta
                Else
                    Me.mPrevPos = e.Location
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads the dropped file at full size, replaces it with a 320 by 240 bitmap copy, and then
    ''' disposes the full-size image and the previously shown one. Any failure, such as a file that
    ''' is not an image, is swallowed and the handler ends at that point.
    ''' </summary>
    Private Sub CreatePictureBox1_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragDrop
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                Dim MyFiles() As String
                ' Assign the files to an array.   
                MyFiles = e.Data.GetData(DataFormats.FileDrop)
                ' Only the first dropped file is used; any further files are ignored.
                Dim MyFile1 As String = MyFiles(0)
                ' The previous image is captured before Load, because Load replaces the Image
                ' property.
                Dim oldImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Load(MyFile1)
                ' The copy is stretched to exactly 320 by 240 whatever the source shape, so a 1920
                ' by 1080 photo loses its aspect ratio.
                Dim ImgSize As New Size(320, 240)
                Dim thumb As New Bitmap(CreatePictureBox1.Image, ImgSize)
                ' SetResolution only changes the DPI metadata; the pixel size stays 320 by 240.
                thumb.SetResolution(320, 240)
                Dim loadedImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Image = thumb
                ' The full-size image is disposed only after the thumbnail is assigned, so the box
                ' never holds a disposed image.
                loadedImage.Dispose()
                ' Its loading and error pictures are kept for later loads, so they are not disposed.
                If oldImage IsNot Nothing AndAlso oldImage IsNot CreatePictureBox1.InitialImage AndAlso oldImage IsNot CreatePictureBox1.ErrorImage Then
                    oldImage.Dispose()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' alx and clx hold the form's left edge and the cursor's screen X; alxH and clxh hold the
    ''' form's top and the cursor's screen Y. Their differences are the sizes the resize timers
    ''' apply.
    ''' </summary>
    Dim alx As Integer
    Dim clx As Integer
    Dim alxH As Integer
    Dim clxh As Integer
    ''' <summary>
    ''' Snapshots the form's left X and the cursor X in screen coordinates for Timer2.
    ''' </summary>
    Private Sub sync()
        Try
            alx = Me.Location.X
            clx = Cursor.Position.X
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Snapshots the form's top Y and the cursor Y in screen coordinates for Timer3.
    ''' </summary>
    Sub sync2()
        Try
            alxH = Me.Location.Y
            clxh = Cursor.Position.Y
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Width follows the cursor: with the form's left at X 100 and the cursor at 420, the width
    ''' becomes 320. The size is applied from the previous snapshot before sync refreshes it, so
    ''' each tick uses values one tick old.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer2.Tick
        Try
            Me.Width = clx - alx
            sync()
            ' With ResizeIFramesAll checked, each listed form gets the same width, so they all
            ' resize together.
            If PictureFrameSizer.ResizeIFramesAll.Checked = True Then
                CreatePic1.Width = clx - alx
                CreatePic3.Width = clx - alx
                CreatePic4.Width = clx - alx
                CreatePic5.Width = clx - alx
                CreatePic6.Width = clx - alx
                CreatePic7.Width = clx - alx
                CreatePic8.Width = clx - alx
                CreatePic9.Width = clx - alx
                PLAYLISTCOLOR.Width = clx - alx
                CreatePic11.Width = clx - alx
                CreatePic12.Width = clx - alx
                CreatePic13.Width = clx - alx
                CreatePic14.Width = clx - alx
                CreatePic15.Width = clx - alx
                CreatePic16.Width = clx - alx
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Height counterpart of Timer2_Tick: the height is the cursor Y minus the form's top, taken
    ''' from the previous sync2 snapshot, and it is copied to the listed forms when ResizeIFramesAll
    ''' is checked.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer3.Tick
        Try
            Me.Height = clxh - alxH
            sync2()
            If PictureFrameSizer.ResizeIFramesAll.Checked = True Then
                CreatePic1.Height = clxh - alxH
                CreatePic3.Height = clxh - alxH
                CreatePic4.Height = clxh - alxH
                CreatePic5.Height = clxh - alxH
                CreatePic6.Height = clxh - alxH
                CreatePic7.Height = clxh - alxH
                CreatePic8.Height = clxh - alxH
                CreatePic9.Height = clxh - alxH
                PLAYLISTCOLOR.Height = clxh - alxH
                CreatePic11.Height = clxh - alxH
                CreatePic12.Height = clxh - alxH
                CreatePic13.Height = clxh - alxH
                CreatePic14.Height = clxh - alxH
                CreatePic15.Height = clxh - alxH
                CreatePic16.Height = clxh - alxH
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Each tick grows or shrinks the border panels by 2 pixels: Panel1 and Panel3 in width, Panel2
    ''' and Panel4 in height. The first two blocks act on this form only when ResizeIFramesAll is
    ''' off, and the last two act on every listed form, this one included, when it is on. If both
    ''' Inc and Reduc are checked, the +2 and −2 cancel within one tick.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer4.Tick
        Try
            If PictureFrameSizer.ResizeIFrameInc.Checked = True And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                Panel1.Width = Panel1.Width + 2
                Panel2.Height = Panel2.Height + 2
                Panel3.Width = Panel3.Width + 2
                Panel4.Height = Panel4.Height + 2
            End If
            If PictureFrameSizer.ResizeIFrameReduc.Checked = True And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                Panel1.Width = Panel1.Width - 2
                Panel2.Height = Panel2.Height - 2
                Panel3.Width = Panel3.Width - 2
                Panel4.Height = Panel4.Height - 2
            End If

            ' This form's own panels are stepped here too; the ResizeIFramesAll = False test in
            ' the blocks above keeps them from being stepped twice per tick.
            If PictureFrameSizer.ResizeIFramesAll.Checked = True And PictureFrameSizer.ResizeIFrameReduc.Checked = True Then
                CreatePic1.Panel1.Width = CreatePic1.Panel1.Width - 2
                CreatePic1.Panel2.Height = CreatePic1.Panel2.Height - 2
                CreatePic1.Panel3.Width = CreatePic1.Panel3.Width - 2
                CreatePic1.Panel4.Height = CreatePic1.Panel4.Height - 2

                Panel1.Width = Panel1.Width - 2
                Panel2.Height = Panel2.Height - 2
                Panel3.Width = Panel3.Width - 2
                Panel4.Height = Panel4.Height - 2

                CreatePic3.Panel1.Width = CreatePic3.Panel1.Width - 2
                CreatePic3.Panel2.Height = CreatePic3.Panel2.Height - 2
                CreatePic3.Panel3.Width = CreatePic3.Panel3.Width - 2
                CreatePic3.Panel4.Height = CreatePic3.Panel4.Height - 2

                CreatePic4.Panel1.Width = CreatePic4.Panel1.Width - 2
                CreatePic4.Panel2.Height = CreatePic4.Panel2.Height - 2
                CreatePic4.Panel3.Width = CreatePic4.Panel3.Width - 2
                CreatePic4.Panel4.Height = CreatePic4.Panel4.Height - 2

                CreatePic5.Panel1.Width = CreatePic5.Panel1.Width - 2
                CreatePic5.Panel2.Height = CreatePic5.Panel2.Height - 2
                CreatePic5.Panel3.Width = CreatePic5.Panel3.Width - 2
                CreatePic5.Panel4.Height = CreatePic5.Panel4.Height - 2

                CreatePic6.Panel1.Width = CreatePic6.Panel1.Width - 2
                CreatePic6.Panel2.Height = CreatePic6.Panel2.Height - 2
                CreatePic6.Panel3.Width = CreatePic6.Panel3.Width - 2
                CreatePic6.Panel4.Height = CreatePic6.Panel4.Height - 2

                CreatePic7.Panel1.Width = CreatePic7.Panel1.Width - 2
                CreatePic7.Panel2.Height = CreatePic7.Panel2.Height - 2
                CreatePic7.Panel3.Width = CreatePic7.Panel3.Width - 2
                CreatePic7.Panel4.Height = CreatePic7.Panel4.Height - 2

                CreatePic8.Panel1.Width = CreatePic8.Panel1.Width - 2
                CreatePic8.Panel2.Height = CreatePic8.Panel2.Height - 2
                CreatePic8.Panel3.Width = CreatePic8.Panel3.Width - 2
                CreatePic8.Panel4.Height = CreatePic8.Panel4.Height - 2

                CreatePic9.Panel1.Width = CreatePic9.Panel1.Width - 2
                CreatePic9.Panel2.Height = CreatePic9.Panel2.Height - 2
                CreatePic9.Panel3.Width = CreatePic9.Panel3.Width - 2
                CreatePic9.Panel4.Height = CreatePic9.Panel4.Height - 2

                PLAYLISTCOLOR.Panel1.Width = PLAYLISTCOLOR.Panel1.Width - 2
                PLAYLISTCOLOR.Panel2.Height = PLAYLISTCOLOR.Panel2.Height - 2
                PLAYLISTCOLOR.Panel3.Width = PLAYLISTCOLOR.Panel3.Width - 2
                PLAYLISTCOLOR.Panel4.Height = PLAYLISTCOLOR.Panel4.Height - 2

                CreatePic11.Panel1.Width = CreatePic11.Panel1.Width - 2
                CreatePic11.Panel2.Height = CreatePic11.Panel2.Height - 2
                CreatePic11.Panel3.Width = CreatePic11.Panel3.Width - 2
                CreatePic11.Panel4.Height = CreatePic11.Panel4.Height - 2

                CreatePic12.Panel1.Width = CreatePic12.Panel1.Width - 2
                CreatePic12.Panel2.Height = CreatePic12.Panel2.Height - 2
                CreatePic12.Panel3.Width = CreatePic12.Panel3.Width - 2
                CreatePic12.Panel4.Height = CreatePic12.Panel4.Height - 2

                CreatePic13.Panel1.Width = CreatePic13.Panel1.Width - 2
                CreatePic13.Panel2.Height = CreatePic13.Panel2.Height - 2
                CreatePic13.Panel3.Width = CreatePic13.Panel3.Width - 2
                CreatePic13.Panel4.Height = CreatePic13.Panel4.Height - 2

                CreatePic14.Panel1.Width = CreatePic14.Panel1.Width - 2
                CreatePic14.Panel2.Height = CreatePic14.Panel2.Height - 2
                CreatePic14.Panel3.Width = CreatePic14.Panel3.Width - 2
                CreatePic14.Panel4.Height = CreatePic14.Panel4.Height - 2

                CreatePic15.Panel1.Width = CreatePic15.Panel1.Width - 2
                CreatePic15.Panel2.Height = CreatePic15.Panel2.Height - 2
                CreatePic15.Panel3.Width = CreatePic15.Panel3.Width - 2
                CreatePic15.Panel4.Height = CreatePic15.Panel4.Height - 2

                CreatePic16.Panel1.Width = CreatePic16.Panel1.Width - 2
                CreatePic16.Panel2.Height = CreatePic16.Panel2.Height - 2
                CreatePic16.Panel3.Width = CreatePic16.Panel3.Width - 2
                CreatePic16.Panel4.Height = CreatePic16.Panel4.Height - 2


            End If

            If PictureFrameSizer.ResizeIFramesAll.Checked = True And PictureFrameSizer.ResizeIFrameInc.Checked = True Then
                CreatePic1.Panel1.Width = CreatePic1.Panel1.Width + 2
                CreatePic1.Panel2.Height = CreatePic1.Panel2.Height + 2
                CreatePic1.Panel3.Width = CreatePic1.Panel3.Width + 2
                CreatePic1.Panel4.Height = CreatePic1.Panel4.Height + 2

                Panel1.Width = Panel1.Width + 2
                Panel2.Height = Panel2.Height + 2
                Panel3.Width = Panel3.Width + 2
                Panel4.Height = Panel4.Height + 2

                CreatePic3.Panel1.Width = CreatePic3.Panel1.Width + 2
                CreatePic3.Panel2.Height = CreatePic3.Panel2.Height + 2
                CreatePic3.Panel3.Width = CreatePic3.Panel3.Width + 2
                CreatePic3.Panel4.Height = CreatePic3.Panel4.Height + 2

                CreatePic4.Panel1.Width = CreatePic4.Panel1.Width + 2
                CreatePic4.Panel2.Height = CreatePic4.Panel2.Height + 2
                CreatePic4.Panel3.Width = CreatePic4.Panel3.Width + 2
                CreatePic4.Panel4.Height = CreatePic4.Panel4.Height + 2

                CreatePic5.Panel1.Width = CreatePic5.Panel1.Width + 2
                CreatePic5.Panel2.Height = CreatePic5.Panel2.Height + 2
                CreatePic5.Panel3.Width = CreatePic5.Panel3.Width + 2
                CreatePic5.Panel4.Height = CreatePic5.Panel4.Height + 2

                CreatePic6.Panel1.Width = CreatePic6.Panel1.Width + 2
                CreatePic6.Panel2.Height = CreatePic6.Panel2.Height + 2
                CreatePic6.Panel3.Width = CreatePic6.Panel3.Width + 2
                CreatePic6.Panel4.Height = CreatePic6.Panel4.Height + 2

                CreatePic7.Panel1.Width = CreatePic7.Panel1.Width + 2
                CreatePic7.Panel2.Height = CreatePic7.Panel2.Height + 2
                CreatePic7.Panel3.Width = CreatePic7.Panel3.Width + 2
                CreatePic7.Panel4.Height = CreatePic7.Panel4.Height + 2

                CreatePic8.Panel1.Width = CreatePic8.Panel1.Width + 2
                CreatePic8.Panel2.Height = CreatePic8.Panel2.Height + 2
                CreatePic8.Panel3.Width = CreatePic8.Panel3.Width + 2
                CreatePic8.Panel4.Height = CreatePic8.Panel4.Height + 2

                CreatePic9.Panel1.Width = CreatePic9.Panel1.Width + 2
                CreatePic9.Panel2.Height = CreatePic9.Panel2.Height + 2
                CreatePic9.Panel3.Width = CreatePic9.Panel3.Width + 2
                CreatePic9.Panel4.Height = CreatePic9.Panel4.Height + 2

                PLAYLISTCOLOR.Panel1.Width = PLAYLISTCOLOR.Panel1.Width + 2
                PLAYLISTCOLOR.Panel2.Height = PLAYLISTCOLOR.Panel2.Height + 2
                PLAYLISTCOLOR.Panel3.Width = PLAYLISTCOLOR.Panel3.Width + 2
                PLAYLISTCOLOR.Panel4.Height = PLAYLISTCOLOR.Panel4.Height + 2

                CreatePic11.Panel1.Width = CreatePic11.Panel1.Width + 2
                CreatePic11.Panel2.Height = CreatePic11.Panel2.Height + 2
                CreatePic11.Panel3.Width = CreatePic11.Panel3.Width + 2
                CreatePic11.Panel4.Height = CreatePic11.Panel4.Height + 2

                CreatePic12.Panel1.Width = CreatePic12.Panel1.Width + 2
                CreatePic12.Panel2.Height = CreatePic12.Panel2.Height + 2
                CreatePic12.Panel3.Width = CreatePic12.Panel3.Width + 2
                CreatePic12.Panel4.Height = CreatePic12.Panel4.Height + 2

                CreatePic13.Panel1.Width = CreatePic13.Panel1.Width + 2
                CreatePic13.Panel2.Height = CreatePic13.Panel2.Height + 2
                CreatePic13.Panel3.Width = CreatePic13.Panel3.Width + 2
                CreatePic13.Panel4.Height = CreatePic13.Panel4.Height + 2

                CreatePic14.Panel1.Width = CreatePic14.Panel1.Width + 2
                CreatePic14.Panel2.Height = CreatePic14.Panel2.Height + 2
                CreatePic14.Panel3.Width = CreatePic14.Panel3.Width + 2
                CreatePic14.Panel4.Height = CreatePic14.Panel4.Height + 2

                CreatePic15.Panel1.Width = CreatePic15.Panel1.Width + 2
                CreatePic15.Panel2.Height = CreatePic15.Panel2.Height + 2
                CreatePic15.Panel3.Width = CreatePic15.Panel3.Width + 2
                CreatePic15.Panel4.Height = CreatePic15.Panel4.Height + 2

                CreatePic16.Panel1.Width = CreatePic16.Panel1.Width + 2
                CreatePic16.Panel2.Height = CreatePic16.Panel2.Height + 2
                CreatePic16.Panel3.Width = CreatePic16.Panel3.Width + 2
                CreatePic16.Panel4.Height = CreatePic16.Panel4.Height + 2


            End If
        Catch
        End Try
    End Sub


    ''' <summary>
    ''' Pressing Panel2 starts the height-follow timer in pop-out mode and the panel-step timer in
    ''' either step mode. sync2 runs after Start but before the first Tick, because Tick is raised
    ''' on the UI thread only after this handler returns.
    ''' </summary>
    Private Sub Panel2_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        Try
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                Timer3.Start()
                sync2()
            End If
            If PictureFrameSizer.ResizeIFrameInc.Checked = True Then
                Timer4.Start()
            End If
            If PictureFrameSizer.ResizeIFrameReduc.Checked = True Then
                Timer4.Start()
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Releasing Panel2 stops both timers. In pop-out mode a final sync2 stores the release
    ''' position.
    ''' </summary>
    Private Sub Panel2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        Try
            Timer3.Stop()
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                sync2()
            End If
            Timer4.Stop()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Pressing Panel1 starts the width-follow timer in pop-out mode, with the first snapshot taken
    ''' before any tick, and starts Timer4 in either step mode.
    ''' </summary>
    Private Sub Panel1_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown
        Try
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                Timer2.Start()
                sync()
            End If
            If PictureFrameSizer.ResizeIFrameInc.Checked = True Then
                Timer4.Start()
            End If
            If PictureFrameSizer.ResizeIFrameReduc.Checked = True Then
                Timer4.Start()
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Releasing Panel1 stops both timers and takes a final width snapshot whatever mode is set.
    ''' </summary>
    Private Sub Panel1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseUp
        Try
            Timer2.Stop()
            sync()
            Timer4.Stop()
        Catch
        End Try
    End Sub



    ''' <summary>
    ''' _mouseDown is read by the MouseMove handlers to choose between following the cursor and
    ''' showing edge cursors. mPrevPos is the drag grab point shared by the form, picture box and
    ''' Panel4 handlers.
    ''' </summary>
    Dim _mouseDown As Boolean = False
    Dim down As Boolean = False
    Public mPrevPos As New Point

    ''' <summary>
    ''' Panel4 drags the form in every mode, using the same fixed grab-point method as the form's
    ''' move mode but without changing the cursor.
    ''' </summary>
    Private Sub Panel4_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Panel4.MouseMove
        Try
            Dim mDelta As Size = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If (e.Button = MouseButtons.Left) Then
                Me.Location = Me.Location + mDelta
                Me.mPrevPos = e.Location - mDelta
            Else
                Me.mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' On a confirmed color, the background images are cleared first, because an image would cover
    ''' the BackColor; all four borders then get the same color.
    ''' </summary>
    Private Sub Panel4_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseDoubleClick
        Try
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
            Else
                Panel1.BackgroundImage = Nothing
                Panel2.BackgroundImage = Nothing
                Panel3.BackgroundImage = Nothing
                Panel4.BackgroundImage = Nothing
                Panel1.BackColor = ColorDialog1.Color
                Panel2.BackColor = ColorDialog1.Color
                Panel3.BackColor = ColorDialog1.Color
                Panel4.BackColor = ColorDialog1.Color
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Acts only once cmplayer1 reports Stopped. With RepeatVid3 checked it reloads
    ''' My.Settings.soundsel3; otherwise it plays a random ListBox3 entry. With an empty list it
    ''' shuts the cycle down.
    ''' </summary>
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        Try
            If cmplayer1.playState = WMPLib.WMPPlayState.wmppsStopped Then
                ' The URL is cleared before a new one is chosen, so the repeat path reloads the
                ' same file from the start.
                cmplayer1.URL = Nothing
                If PelneliaSelect.RepeatVid3.CheckState = CheckState.Checked Then
                    cmplayer1.URL = My.Settings.soundsel3
                    cmplayer1.Visible = True
                Else
                    If PlayerControl.ListBox3.Items.Count > 0 Then
                        cmplayer1.Refresh()
                        Try
                            ' Each Random is seeded from a new Guid's hash rather than the clock,
                            ' so instances created within the same tick still give different
                            ' sequences.
                            Dim g As Random = New Random(Guid.NewGuid().GetHashCode())
                            Dim p As Integer = PlayerControl.ListBox3.Items.Count
                            ' Next's upper bound is exclusive, so id runs from 1 to p and id − 1
                            ' is a valid index: with 5 items, the index is 0 to 4.
                            Dim id As Integer = g.Next(1, p + 1)

                            PlayerControl.ListBox3.SelectedIndex = id - 1
                            Dim thumb = PlayerControl.ListBox3.SelectedItem
                            cmplayer1.URL = thumb
                            cmplayer1.Visible = True
                        Catch
                            ' On any failure the same random pick is tried once more with a fresh
                            ' seed; a second failure reaches the outer Catch.
                            cmplayer1.Refresh()
                            Dim g As Random = New Random(Guid.NewGuid().GetHashCode())
                            Dim p As Integer = PlayerControl.ListBox3.Items.Count
                            Dim id As Integer = g.Next(1, p + 1)

                            PlayerControl.ListBox3.SelectedIndex = id - 1
                            Dim thumb = PlayerControl.ListBox3.SelectedItem
                            cmplayer1.URL = thumb
                            cmplayer1.Visible = True
                        End Try
                    Else
                        ' An empty list ends the cycle: this poll stops, the player is hidden and
                        ' PelneliaSelect.Timer11 is turned off too.
                        Timer5.Enabled = False
                        cmplayer1.Visible = False
                        PelneliaSelect.Timer11.Enabled = False
                    End If
                End If
            End If
        Catch ex As Exception
            ' The fallback reloads whatever ListBox3 has selected, restores the volume from
            ' PelneliaSelect.TrackBar3 and restarts the poll so the cycle continues.
            cmplayer1.URL = PlayerControl.ListBox3.SelectedItem
            cmplayer1.settings.volume = PelneliaSelect.TrackBar3.Value
            Timer5.Start()
        End Try
    End Sub

    Private Sub cmplayer1_ErrorEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmplayer1.ErrorEvent

    End Sub

    ''' <summary>
    ''' A media error skips to another random ListBox3 entry, picked the same way as in Timer5_Tick.
    ''' With an empty list, Next(1, 1) returns 1, setting SelectedIndex to 0 throws, and the Catch
    ''' ends the handler with nothing loaded.
    ''' </summary>
    Private Sub cmplayer1_MediaError(ByVal sender As Object, ByVal e As AxWMPLib._WMPOCXEvents_MediaErrorEvent) Handles cmplayer1.MediaError
        Try
            Dim g As Random = New Random(Guid.NewGuid().GetHashCode())
            Dim p As Integer = PlayerControl.ListBox3.Items.Count
            Dim id As Integer = g.Next(1, p + 1)

            PlayerControl.ListBox3.SelectedIndex = id - 1
            Dim thumb = PlayerControl.ListBox3.SelectedItem
            cmplayer1.URL = thumb
            cmplayer1.Visible = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Double-clicking the left border returns PelneliaSelect to a normal window.
    ''' </summary>
    Private Sub Panel3_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles Panel3.MouseDoubleClick
        Try
            PelneliaSelect.WindowState = FormWindowState.Normal
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Double-clicking the bottom border unchecks PelneliaSelect.AudioMix.
    ''' </summary>
    Private Sub Panel2_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles Panel2.MouseDoubleClick
        Try
            PelneliaSelect.AudioMix.CheckState = CheckState.Unchecked
        Catch ex As Exception

        End Try
    End Sub
End Class
