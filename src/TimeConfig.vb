''' <summary>
''' A small picture window that loads a dropped image file into its picture box, scaled to 320 x
''' 240. Dragging with the left button on the picture box, Panel3 or Panel4 moves the window, and
''' these handlers share mPrevPos as the grab point. Pressing Panel1 or Panel2 starts timers that
''' act on the options checked in PictureFrameSizer. With PopOutPicRbtn, Timer2 or Timer3 makes the
''' width or height follow the cursor, using snapshots taken by sync and sync2. With either resize
''' option, Timer4 grows or shrinks the four panels by 2 pixels a tick, and releasing the panel
''' stops the timers. With ResizeIFramesAll checked, the same changes go to every listed window, and
''' every method catches and discards its exceptions.
''' </summary>
Public Class TimeConfig
    ''' <summary>
    ''' Grab point for dragging the window, in the client coordinates of whichever control last
    ''' reported a move. The picture box, Panel3 and Panel4 handlers all read and write it, so
    ''' moving onto another control re-anchors it at the first move made without the button held.
    ''' </summary>
    Public mPrevPos As New Point
    Dim _mouseDown As Boolean = False
    Private Sub TimeConfig_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Turns on window transparency support, which the Opacity fade in the double-click
            ' handler relies on. The picture box fills the form and accepts file drops.
            Me.AllowTransparency = True
            CreatePictureBox1.AllowDrop = True
            CreatePictureBox1.Dock = DockStyle.Fill
            ' The window starts at 32 x 32. Because the picture box is docked to fill, later width
            ' and height changes from the timers resize the picture with it.
            Me.Size = New Size(32, 32)
        Catch ex As Exception
            Dim ex2 = ex
        End Try
    End Sub

    Private Sub CreatePictureBox1_DragEnter(sender As Object, e As DragEventArgs) Handles CreatePictureBox1.DragEnter
        Try
            ' Only file drops get an effect. For anything else Effect stays None, so the drop is
            ' refused and DragDrop never fires.
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub

    Private Sub CreatePictureBox1_DragDrop(sender As Object, e As DragEventArgs) Handles CreatePictureBox1.DragDrop
        Try
            If (e.Data.GetDataPresent(DataFormats.FileDrop)) Then
                ' A drop carries an array of paths. Only the first is used and any further files
                ' are ignored.
                Dim folderName As String() = CType(e.Data.GetData(DataFormats.FileDrop), String())
                Dim Folder As String = folderName(0)
                Dim oldImage As Image = Me.CreatePictureBox1.Image
                ' Load reads the file synchronously and replaces Image, so oldImage, captured
                ' above, is the last reference this handler holds to the previous picture.
                Me.CreatePictureBox1.Load(Folder)
                ' Makes a copy at a fixed 320 x 240 pixels, whatever the file's own size or aspect
                ' ratio; a 1920 x 1080 photo, for example, is squeezed to 320 x 240.
                Dim myImage = New Bitmap(Me.CreatePictureBox1.Image, New Size(320, 240))
                ' SetResolution changes only the DPI metadata of the copy, 320 horizontal and 240
                ' vertical. Its pixel size stays 320 x 240.
                myImage.SetResolution(320, 240)
                Dim loadedImage As Image = Me.CreatePictureBox1.Image
                ' The scaled copy goes in before the full-size loaded image is disposed, so the
                ' box never holds a disposed image when it repaints. Any exception ends the
                ' handler silently with whatever image the box holds at that point.
                Me.CreatePictureBox1.Image = myImage
                loadedImage.Dispose()
                ' Its loading and error pictures are kept for later loads, so they are not disposed.
                If oldImage IsNot Nothing AndAlso oldImage IsNot Me.CreatePictureBox1.InitialImage AndAlso oldImage IsNot Me.CreatePictureBox1.ErrorImage Then
                    oldImage.Dispose()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CreatePictureBox1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles CreatePictureBox1.MouseDoubleClick
        Try
            ' Fades the window from 0.9 to 0.1 opacity in nine steps of 0.1, 100 ms apart, which
            ' takes about 0.9 s on the UI thread. Refresh paints each step because Sleep blocks
            ' normal message processing.
            For i As Integer = 90 To 10 Step -10
                Opacity = (i / 100)
                Refresh()
                Threading.Thread.Sleep(100)
            Next
            ' Brings the window back to fully opaque once the loop ends, so it reappears after the
            ' fade.
            Me.Opacity = 100
            ' Shows PelneliaSelect only if it is hidden. In either case it is then restored from
            ' minimized or maximized and kept above other windows.
            If PelneliaSelect.Visible = False Then
                PelneliaSelect.Show()
            End If
            PelneliaSelect.WindowState = FormWindowState.Normal
            PelneliaSelect.TopMost = True
        Catch ex As Exception
            Dim ex2 = ex
        End Try
    End Sub

    Private Sub CreatePictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseMove
        Try
            ' p is the distance from the grab point to the cursor. While the left button is held,
            ' the window moves by p and mPrevPos becomes e.Location - p, which equals its old
            ' value, so the grab point stays fixed. For example, with mPrevPos (10, 10) and the
            ' cursor at (15, 12), p is (5, 2): the window shifts 5 right and 2 down, and mPrevPos
            ' stays (10, 10).
            Dim p = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If (e.Button = Windows.Forms.MouseButtons.Left) Then
                Me.Cursor = Cursors.Cross
                Me.Location() += p
                mPrevPos = e.Location - p
                Return
            End If
            ' Without the left button the grab point just follows the cursor, so the next press
            ' starts dragging from where the mouse actually is.
            mPrevPos = e.Location
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Snapshot of the form's left edge and the cursor's screen X. sync writes these and
    ''' Timer2_Tick reads them, and both are 0 until sync first runs.
    ''' </summary>
    Dim alx As Integer
    Dim clx As Integer
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        Try
            ' Width becomes the distance from the form's left edge to the cursor, so the right
            ' edge tracks the mouse; a left edge at 100 and the cursor at 420 give a width of 320.
            ' sync then takes fresh values for the next tick.
            Me.Width = clx - alx
            sync()
            ' With ResizeIFramesAll checked, the same width is copied to each listed window,
            ' keeping them all as wide as this one.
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
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Vertical counterparts of alx and clx: the form's top and the cursor's screen Y. sync2 writes
    ''' them and Timer3_Tick reads them.
    ''' </summary>
    Dim alxH As Integer
    Dim clxh As Integer
    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        Try
            ' Height follows the cursor the same way width does in Timer2_Tick; a top at 50 and
            ' the cursor at 290 give a height of 240.
            Me.Height = clxh - alxH
            sync2()
            ' Heights are copied to the listed windows under the same ResizeIFramesAll rule as
            ' widths.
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
        Catch ex As Exception

        End Try
    End Sub
    Private down As Boolean = False
    ''' <summary>
    ''' Each tick changes panel sizes by 2 pixels: Panel1 and Panel3 in width, Panel2 and Panel4 in
    ''' height. Without ResizeIFramesAll only this form's panels change. With it, the change goes to
    ''' the Panel1 to Panel4 of each listed window as well as this one. If both ResizeIFrameInc and
    ''' ResizeIFrameReduc are checked, the +2 and -2 blocks both run and cancel out.
    ''' </summary>
    Private Sub Timer4_Tick(sender As Object, e As EventArgs) Handles Timer4.Tick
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
            'all panels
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
            ' Growth across all windows mirrors the reduction block above, with +2 in place of -2.
            If PictureFrameSizer.ResizeIFramesAll.Checked = True And PictureFrameSizer.ResizeIFrameInc.Checked Then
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
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' With PopOutPicRbtn checked, pressing Panel2 starts the height drag. sync2 seeds alxH and
    ''' clxh at once, so the first Timer3 tick uses the current positions rather than zeros or
    ''' values from an earlier drag. The tick cannot run before this handler returns.
    ''' </summary>
    Private Sub Panel2_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel2.MouseDown
        Try
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                Timer3.Start()
                sync2()
            End If
            ' Either resize option starts Timer4, and starting a timer that is already running
            ' adds nothing.
            If PictureFrameSizer.ResizeIFrameInc.Checked = True Then
                Timer4.Start()
            End If
            If PictureFrameSizer.ResizeIFrameReduc.Checked = True Then
                Timer4.Start()
            End If
        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' Timer3 and Timer4 are stopped whatever option is checked at release.
    ''' </summary>
    Private Sub Panel2_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel2.MouseUp
        Try
            Timer3.Stop()
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                ' A last snapshot leaves alxH and clxh matching the window as it was released.
                sync2()
            End If
            Timer4.Stop()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Width counterpart of Panel2_MouseDown: Timer2 and sync for PopOutPicRbtn, and Timer4 for
    ''' either resize option.
    ''' </summary>
    Private Sub Panel1_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel1.MouseDown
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
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Releasing Panel1 stops both timers. Unlike Panel2_MouseUp, it refreshes the snapshot
    ''' whatever option is checked.
    ''' </summary>
    Private Sub Panel1_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel1.MouseUp
        Try
            Timer2.Stop()
            sync()
            Timer4.Stop()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Double-clicking Panel4 applies one chosen color to all four panels. Cancel resets the dialog
    ''' to its defaults and leaves the panels as they are.
    ''' </summary>
    Private Sub Panel4_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles Panel4.MouseDoubleClick
        Try
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
            Else
                ' Background images are cleared first because an image would cover the BackColor.
                Panel1.BackgroundImage = Nothing
                Panel2.BackgroundImage = Nothing
                Panel3.BackgroundImage = Nothing
                Panel4.BackgroundImage = Nothing
                Panel1.BackColor = ColorDialog1.Color
                Panel2.BackColor = ColorDialog1.Color
                Panel3.BackColor = ColorDialog1.Color
                Panel4.BackColor = ColorDialog1.Color
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Drags the window the same way as the picture box handler, sharing mPrevPos, but leaves the
    ''' cursor shape unchanged.
    ''' </summary>
    Private Sub Panel3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseMove
        Try

            Dim p = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If (e.Button = Windows.Forms.MouseButtons.Left) Then
                Me.Location() += p
                mPrevPos = e.Location - p
                Return
            End If
            mPrevPos = e.Location
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Panel4 gives the same drag behaviour, while its double-click recolors the panels instead.
    ''' </summary>
    Private Sub Panel4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseMove
        Try

            Dim p = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If (e.Button = Windows.Forms.MouseButtons.Left) Then
                Me.Location() += p
                mPrevPos = e.Location - p
                Return
            End If
            mPrevPos = e.Location
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Cursor.Position is in screen coordinates, as is a top-level form's Location, so their
    ''' difference is a distance measured from the form's edge. It is called when Timer2 starts,
    ''' after each of its ticks, and on release.
    ''' </summary>
    Private Sub sync()
        Try
            alx = Me.Location.X
            clx = Windows.Forms.Cursor.Position.X
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Y version of sync, feeding Timer3_Tick. It is called when Timer3 starts, after each tick,
    ''' and on release when PopOutPicRbtn is checked.
    ''' </summary>
    Sub sync2()
        Try
            alxH = Me.Location.Y
            clxh = Windows.Forms.Cursor.Position.Y
        Catch
        End Try
    End Sub
End Class
