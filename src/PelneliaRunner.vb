' A small picture frame form that starts as a 32 by 32 pixel tile. It shows a dropped image file
' scaled to 320 by 240, and the user can move it by dragging the picture or the frame panels.
' Pressing Panel1 or Panel2 starts timers that resize the form from cursor samples taken by sync
' and sync2. Timer4 grows or shrinks the frame panels by 2 pixels per tick, and the
' PictureFrameSizer options decide which timers run and whether other picture forms follow.
' mPrevPos is the drag anchor shared by every move handler, and Timer1 opens one link and then
' disables itself.
Option Compare Text
Imports System.Windows.Forms
Public Class PelneliaRunner

    ''' <summary>
    ''' Drag anchor in the client coordinates of the control under the cursor. The picture box,
    ''' Panel3 and Panel4 handlers all read and write it, and each resets it to the cursor whenever
    ''' the left button is up, so a drag measures from the point where the button went down.
    ''' </summary>
    Public mPrevPos As New Point
    Private _mouseDown As Boolean = False
    Private down As Boolean = False

    Private Sub PelneliaRunner_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Enables the layered-window mode that the Opacity changes in the double-click fade
            ' draw on.
            Me.AllowTransparency = True

            ' Only the picture box takes drops, and DragEnter still has to set an effect for a
            ' drop to land on it.
            CreatePictureBox1.AllowDrop = True
            CreatePictureBox1.Dock = DockStyle.Fill
            ' The picture box is docked to fill, so it follows every later width or height change
            ' of the form. A failure here is swallowed, and the form keeps whichever settings were
            ' already applied.
            Me.Size = New Size(32, 32)

        Catch ex As Exception
        End Try
    End Sub
    'AUTO OPEN
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Try

            ' A random draw picks one target, which is opened through the shell in its default
            ' handler. Draws 1 to 6 and 20 open fixed links. The other draws open the text of one
            ' CreateText form's Text1 box, or a fixed promo picture link when that box is empty.
            ' For example, a draw of 14 opens CreateText2's text if set, else the second promo
            ' picture.
            Dim Launcher As Integer
            ' Seeding from a fresh GUID's hash gives each tick its own seed instead of the default
            ' clock-based one.
            Dim ranGen As New Random(Guid.NewGuid().GetHashCode())
            Launcher = ranGen.Next(1, 30)
            If Launcher = 1 Then
                Process.Start("https://files.example/promo/PromoPics/Promo1.jpg")
            ElseIf Launcher = 2 Then
                Process.Start("https://files.example/promo/PromoPics/Promo2.jpg")
            ElseIf Launcher = 3 Then
                Process.Start("https://files.example/promo/PromoPics/Promo4.jpg")
            ElseIf Launcher = 4 Then
                Process.Start("https://files.example/promo/PromoPics/Promo3.jpg")
            ElseIf Launcher = 5 Then
                Process.Start("https://files.example/promo/PromoPics/Promo9.jpg")
            ElseIf Launcher = 6 Then
                Process.Start("https://files.example/promo/PromoPics/Promo1.jpg")
            ElseIf Launcher = 7 Then
                If CreateText6.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/PromoPics/Promo6.jpg")
                Else : Process.Start(CreateText6.Text1.Text)
                End If
            ElseIf Launcher = 8 Then
                If CreateText7.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/PromoPics/Promo7.jpg")
                Else
                    Process.Start(CreateText7.Text1.Text)
                End If
            ElseIf Launcher = 9 Then
                If CreateText5.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/PromoPics/Promo5.jpg")
                Else : Process.Start(CreateText5.Text1.Text)
                End If
            ElseIf Launcher = 10 Then
                If CreateText1.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/PromoPics/Promo10.jpg")
                Else : Process.Start(CreateText1.Text1.Text)
                End If
            ElseIf Launcher = 11 Then
                If CreateText4.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/PromoPics/Promo4.jpg")
                Else : Process.Start(CreateText4.Text1.Text)
                End If
            ElseIf Launcher = 12 Then
                If CreateText3.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/PromoPics/Promo3.jpg")
                Else : Process.Start(CreateText3.Text1.Text)
                End If
            ElseIf Launcher = 13 Then
                If CreateText5.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/PromoPics/Promo5.jpg")
                Else
                    Process.Start(CreateText5.Text1.Text)
                End If
            ElseIf Launcher = 14 Then
                If CreateText2.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/PromoPics/Promo2.jpg")
                Else
                    Process.Start(CreateText2.Text1.Text)
                End If
            ElseIf Launcher = 15 Then
                If CreateText1.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/PromoPics/Promo1.jpg")
                Else
                    Process.Start(CreateText1.Text1.Text)
                End If
            ElseIf Launcher = 16 Then
                If CreateText7.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/PromoPics/Promo7.jpg")
                Else
                    Process.Start(CreateText7.Text1.Text)
                End If
            ElseIf Launcher = 17 Then
                If CreateText5.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/PromoPics/Promo5.jpg")
                Else
                    Process.Start(CreateText5.Text1.Text)
                End If
            ElseIf Launcher = 18 Then
                If CreateText1.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/PromoPics/Promo1.jpg")
                Else
                    Process.Start(CreateText1.Text1.Text)
                End If
            ElseIf Launcher = 19 Then
                If CreateText6.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/PromoPics/Promo6.jpg")
                Else
                    Process.Start(CreateText6.Text1.Text)
                End If
            ElseIf Launcher = 20 Then
                Process.Start("http://www.studio.example")
            ElseIf Launcher = 21 Then
                If CreateText5.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/PromoPics/Promo5.jpg")
                Else
                    Process.Start(CreateText5.Text1.Text)
                End If

            ElseIf Launcher = 22 Then
                If CreateText4.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/PromoPics/Promo4.jpg")
                Else : Process.Start(CreateText4.Text1.Text)
                End If
            ElseIf Launcher = 23 Then
                If CreateText3.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/PromoPics/Promo3.jpg")
                Else
                    Process.Start(CreateText3.Text1.Text)
                End If
            ElseIf Launcher = 24 Then
                If CreateText2.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/PromoPics/Promo1.jpg")
                Else
                    Process.Start(CreateText2.Text1.Text)
                End If

            ElseIf Launcher = 25 Then
                If CreateText4.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/PromoPics/Promo4.jpg")
                Else : Process.Start(CreateText4.Text1.Text)
                End If
            ElseIf Launcher = 26 Then
                If CreateText5.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/PromoPics/Promo5.jpg")
                Else
                    Process.Start(CreateText5.Text1.Text)
                End If
            ElseIf Launcher = 27 Then
                If CreateText6.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/PromoPics/Promo6.jpg")
                Else
                    Process.Start(CreateText6.Text1.Text)
                End If
            ElseIf Launcher = 28 Then
                If CreateText7.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/PromoPics/Promo7.jpg")
                Else
                    Process.Start(CreateText7.Text1.Text)
                End If
            ElseIf Launcher = 29 Then
                If CreateText1.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/PromoPics/Promo1.jpg")
                Else
                    Process.Start(CreateText1.Text1.Text)
                End If
            ElseIf Launcher = 30 Then
                If CreateText3.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/PromoPics/Promo3.jpg")
                Else
                    Process.Start(CreateText3.Text1.Text)
                End If
            End If


        Catch ex As Exception
            ' Any exception, including a failed start of a typed-in target, falls back to the
            ' fixed home page link.
            Process.Start("http://www.studio.example")
        End Try
        ' Disabling after the first tick makes this a one-shot. Nothing more opens until something
        ' enables the timer again.
        Timer1.Enabled = False
    End Sub
    'MAIN ICON DRAG N DROP
    Private Sub CreatePictureBox1_DragEnter(sender As Object, e As DragEventArgs) Handles CreatePictureBox1.DragEnter
        Try
            ' Only file-list drags get an effect. Any other data keeps the default None effect, so
            ' the drop is refused and DragDrop is not raised for it.
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then ' Allow files.
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub
    Private Sub CreatePictureBox1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles CreatePictureBox1.MouseDoubleClick
        Try
            ' Fades from 90% to 10% opacity in ten-point steps: nine frames 100 ms apart, blocking
            ' the UI thread for about 0.9 seconds. Refresh forces each step to paint, since no
            ' messages are pumped during the sleeps.
            Dim c As Integer = 90
            Do
                Me.Opacity = c / 100
                Me.Refresh()
                Threading.Thread.Sleep(100)
                c = c - 10
            Loop Until c < 10
            ' Restores full opacity before CreatePic25 is shown; the form's Opacity caps values
            ' above 1.0 at 1.0.
            Me.Opacity = 100

            CreatePic25.Show()

        Catch ex As Exception

        End Try
    End Sub
    Private Sub CreatePictureBox1_DragDrop(sender As Object, e As DragEventArgs) Handles CreatePictureBox1.DragDrop
        Try
            ' Only the first dropped path is used; extra files in the same drop are ignored.
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                ' Extract the data from the DataObject-Container into a string list.
                Dim fileList() As String
                fileList = CType(e.Data.GetData(DataFormats.FileDrop), String())
                Dim txt As String = fileList(0)
                ' The current image is captured before Load replaces it, so it can be released
                ' once the new picture is in place.
                Dim oldImage As Image = CreatePictureBox1.Image
                ' Loads the file synchronously. An unreadable file throws into the Catch, and the
                ' scaling and disposal steps below are skipped.
                CreatePictureBox1.Load(txt)
                Dim size2 As Size
                size2 = New Size(320, 240)
                ' Scales to exactly 320 by 240 whatever the source's shape. A 1920 by 1080 photo
                ' is shrunk by 1/6 across but only 1/4.5 down.
                Dim bmp As Bitmap = New Bitmap(CreatePictureBox1.Image, size2)
                ' Sets only the DPI metadata, 320 across and 240 down; the pixel count stays 320
                ' by 240.
                bmp.SetResolution(320.0F, 240.0F)
                ' The full-size image is disposed only after the bitmap has been drawn from it and
                ' the box has switched to the copy. Disposing it earlier would leave the box
                ' holding a released image.
                Dim loadedImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Image = bmp
                loadedImage.Dispose()
                ' Its loading and error pictures are kept for later loads, so they are not disposed.
                If oldImage IsNot Nothing AndAlso oldImage IsNot CreatePictureBox1.InitialImage AndAlso oldImage IsNot CreatePictureBox1.ErrorImage Then
                    oldImage.Dispose()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub CreatePictureBox1_MouseMove(sender As Object, e As MouseEventArgs) Handles CreatePictureBox1.MouseMove
        Try
            ' Offset of the cursor from the anchor, in the picture box's client coordinates.
            Dim clientPos As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Cursor = Cursors.Cross
                ' Moving the form by the offset carries the box back under the cursor. For
                ' example, with the anchor at (10,10) and the cursor moved to (15,12), the offset
                ' is (5,2), so the form shifts 5 right and 2 down.
                Me.Location = Me.Location + clientPos

                ' e.Location minus the offset equals the old anchor, so the anchor stays fixed for
                ' the whole drag.
                mPrevPos = e.Location - clientPos
            Else
                ' Following the cursor while no button is held makes the first drag step measure
                ' from where the press happened.
                mPrevPos = e.Location
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Samples taken by sync and sync2: the form's screen X and Y and the cursor's screen X and Y.
    ''' Their differences give the distance from the form's left or top edge to the cursor, which
    ''' the timers use as the new width or height.
    ''' </summary>
    Dim alx, clx, alxH, clxh As Integer
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        Try

            ' Uses the previous sync's samples and then resamples, so the width trails the cursor
            ' by one tick. A form left edge at 500 and a cursor at 820 give a width of 320.
            Me.Width = clx - alx
            sync()

            ' With the all-frames option on, the same width is copied to the listed picture forms
            ' and PLAYLISTCOLOR so they resize in step.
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
    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        Try

            ' Vertical counterpart of Timer2: the height is the cursor's screen Y minus the form's
            ' top, from sync2's samples.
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
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Timer4_Tick(sender As Object, e As EventArgs) Handles Timer4.Tick
        Try
            ' Each tick moves four frame panels by 2 pixels: the widths of Panel1 and Panel3 and
            ' the heights of Panel2 and Panel4. With the all-frames option off, only this form's
            ' panels change.
            If PictureFrameSizer.ResizeIFrameInc.Checked = True And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                Panel1.Width += 2
                Panel2.Height += 2
                Panel3.Width += 2
                Panel4.Height += 2
            End If
            ' If both increase and reduce are checked, this block undoes the one above, and the
            ' all-frames blocks below cancel the same way, so nothing changes.
            If PictureFrameSizer.ResizeIFrameReduc.Checked = True And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                Panel1.Width -= 2
                Panel2.Height -= 2
                Panel3.Width -= 2
                Panel4.Height -= 2
            End If
            'START OF A GODDAWFUL MESS
            If PictureFrameSizer.ResizeIFramesAll.Checked = True And PictureFrameSizer.ResizeIFrameReduc.Checked = True Then

                CreatePic1.Panel1.Width -= 2
                CreatePic1.Panel2.Height -= 2
                CreatePic1.Panel3.Width -= 2
                CreatePic1.Panel4.Height -= 2

                Panel1.Width -= 2
                Panel2.Height -= 2
                Panel3.Width -= 2
                Panel4.Height -= 2

                CreatePic3.Panel1.Width -= 2
                CreatePic3.Panel2.Height -= 2
                CreatePic3.Panel3.Width -= 2
                CreatePic3.Panel4.Height -= 2

                CreatePic4.Panel1.Width -= 2
                CreatePic4.Panel2.Height -= 2
                CreatePic4.Panel3.Width -= 2
                CreatePic4.Panel4.Height -= 2

                CreatePic5.Panel1.Width -= 2
                CreatePic5.Panel2.Height -= 2
                CreatePic5.Panel3.Width -= 2
                CreatePic5.Panel4.Height -= 2

                CreatePic6.Panel1.Width -= 2
                CreatePic6.Panel2.Height -= 2
                CreatePic6.Panel3.Width -= 2
                CreatePic6.Panel4.Height -= 2

                CreatePic7.Panel1.Width -= 2
                CreatePic7.Panel2.Height -= 2
                CreatePic7.Panel3.Width -= 2
                CreatePic7.Panel4.Height -= 2

                CreatePic8.Panel1.Width -= 2
                CreatePic8.Panel2.Height -= 2
                CreatePic8.Panel3.Width -= 2
                CreatePic8.Panel4.Height -= 2

                CreatePic9.Panel1.Width -= 2
                CreatePic9.Panel2.Height -= 2
                CreatePic9.Panel3.Width -= 2
                CreatePic9.Panel4.Height -= 2

                PLAYLISTCOLOR.Panel1.Width -= 2
                PLAYLISTCOLOR.Panel2.Height -= 2
                PLAYLISTCOLOR.Panel3.Width -= 2
                PLAYLISTCOLOR.Panel4.Height -= 2

                CreatePic11.Panel1.Width -= 2
                CreatePic11.Panel2.Height -= 2
                CreatePic11.Panel3.Width -= 2
                CreatePic11.Panel4.Height -= 2

                CreatePic12.Panel1.Width -= 2
                CreatePic12.Panel2.Height -= 2
                CreatePic12.Panel3.Width -= 2
                CreatePic12.Panel4.Height -= 2

                CreatePic13.Panel1.Width -= 2
                CreatePic13.Panel2.Height -= 2
                CreatePic13.Panel3.Width -= 2
                CreatePic13.Panel4.Height -= 2

                CreatePic14.Panel1.Width -= 2
                CreatePic14.Panel2.Height -= 2
                CreatePic14.Panel3.Width -= 2
                CreatePic14.Panel4.Height -= 2

                CreatePic15.Panel1.Width -= 2
                CreatePic15.Panel2.Height -= 2
                CreatePic15.Panel3.Width -= 2
                CreatePic15.Panel4.Height -= 2

                CreatePic16.Panel1.Width -= 2
                CreatePic16.Panel2.Height -= 2
                CreatePic16.Panel3.Width -= 2
                CreatePic16.Panel4.Height -= 2

            End If
            ' Mirror of the reduce block, growing the same set of panels by the same step.
            If PictureFrameSizer.ResizeIFramesAll.Checked = True And PictureFrameSizer.ResizeIFrameInc.Checked = True Then

                CreatePic1.Panel1.Width += 2
                CreatePic1.Panel2.Height += 2
                CreatePic1.Panel3.Width += 2
                CreatePic1.Panel4.Height += 2

                Panel1.Width += 2
                Panel2.Height += 2
                Panel3.Width += 2
                Panel4.Height += 2

                CreatePic3.Panel1.Width += 2
                CreatePic3.Panel2.Height += 2
                CreatePic3.Panel3.Width += 2
                CreatePic3.Panel4.Height += 2

                CreatePic4.Panel1.Width += 2
                CreatePic4.Panel2.Height += 2
                CreatePic4.Panel3.Width += 2
                CreatePic4.Panel4.Height += 2

                CreatePic5.Panel1.Width += 2
                CreatePic5.Panel2.Height += 2
                CreatePic5.Panel3.Width += 2
                CreatePic5.Panel4.Height += 2

                CreatePic6.Panel1.Width += 2
                CreatePic6.Panel2.Height += 2
                CreatePic6.Panel3.Width += 2
                CreatePic6.Panel4.Height += 2

                CreatePic7.Panel1.Width += 2
                CreatePic7.Panel2.Height += 2
                CreatePic7.Panel3.Width += 2
                CreatePic7.Panel4.Height += 2

                CreatePic8.Panel1.Width += 2
                CreatePic8.Panel2.Height += 2
                CreatePic8.Panel3.Width += 2
                CreatePic8.Panel4.Height += 2

                CreatePic9.Panel1.Width += 2
                CreatePic9.Panel2.Height += 2
                CreatePic9.Panel3.Width += 2
                CreatePic9.Panel4.Height += 2

                PLAYLISTCOLOR.Panel1.Width += 2
                PLAYLISTCOLOR.Panel2.Height += 2
                PLAYLISTCOLOR.Panel3.Width += 2
                PLAYLISTCOLOR.Panel4.Height += 2

                CreatePic11.Panel1.Width += 2
                CreatePic11.Panel2.Height += 2
                CreatePic11.Panel3.Width += 2
                CreatePic11.Panel4.Height += 2

                CreatePic12.Panel1.Width += 2
                CreatePic12.Panel2.Height += 2
                CreatePic12.Panel3.Width += 2
                CreatePic12.Panel4.Height += 2

                CreatePic13.Panel1.Width += 2
                CreatePic13.Panel2.Height += 2
                CreatePic13.Panel3.Width += 2
                CreatePic13.Panel4.Height += 2

                CreatePic14.Panel1.Width += 2
                CreatePic14.Panel2.Height += 2
                CreatePic14.Panel3.Width += 2
                CreatePic14.Panel4.Height += 2

                CreatePic15.Panel1.Width += 2
                CreatePic15.Panel2.Height += 2
                CreatePic15.Panel3.Width += 2
                CreatePic15.Panel4.Height += 2

                CreatePic16.Panel1.Width += 2
                CreatePic16.Panel2.Height += 2
                CreatePic16.Panel3.Width += 2
                CreatePic16.Panel4.Height += 2

            End If

        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' In pop-out mode, pressing Panel2 starts the vertical resize. sync2 takes a fresh baseline,
    ''' so the first tick measures from this press and not from an earlier drag's samples. Both
    ''' calls run on the UI thread, so no tick can come between them.
    ''' </summary>
    Private Sub Panel2_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel2.MouseDown
        Try
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                Timer3.Start()
                sync2()
            End If
            ' Either step option starts Timer4, and each tick reads the checkboxes again to choose
            ' the direction.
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
    ''' Timer3 is stopped whatever the option state, so a mode switch during the press cannot leave
    ''' it running.
    ''' </summary>
    Private Sub Panel2_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel2.MouseUp
        Try
            Timer3.Stop()
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                sync2()
            End If
            Timer4.Stop()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Horizontal counterpart of Panel2's press handler, using Timer2 and sync.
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
    Private Sub Panel1_MouseUp(sender As Object, e As MouseEventArgs) Handles Panel1.MouseUp
        Try
            ' Stopped whatever the option state, as Timer3 is in the Panel2 handler.
            Timer2.Stop()
            ' Resamples the baseline on every release, while Panel2's release handler does so only
            ' in pop-out mode.
            sync()
            Timer4.Stop()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Panel4_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles Panel4.MouseDoubleClick

        Try
            ' Double-clicking Panel4 recolours all four frame panels. Cancelling resets the
            ' dialog's selected and custom colours and leaves the panels as they were.
            If ColorDialog1.ShowDialog() = DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            Else
                ' Background images are cleared first because an image would paint over the back
                ' colour.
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
    'Drag - drop from frame panels 
    Private Sub Panel3_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel3.MouseMove
        Try
            ' Same drag-to-move logic as the picture box, in Panel3's client coordinates and
            ' without changing the cursor.
            Dim clientPos As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location = Me.Location + clientPos

                mPrevPos = e.Location - clientPos
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub Panel4_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel4.MouseMove
        Try
            ' Same drag-to-move logic, in Panel4's client coordinates, sharing the anchor with the
            ' other move handlers.
            Dim clientPos As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location = Me.Location + clientPos

                mPrevPos = e.Location - clientPos
            Else
                mPrevPos = e.Location
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Cursor.Position and a top-level form's Location are both screen coordinates, so the tick
    ''' handlers subtract like units. A failure is swallowed and the earlier samples stay in place.
    ''' </summary>
    Private Sub sync()
        Try
            alx = Me.Location.X
            clx = Cursor.Position.X
        Catch : End Try
    End Sub
    ''' <summary>
    ''' Vertical counterpart of sync, feeding the Timer3 resize; with no access modifier it is
    ''' Public.
    ''' </summary>
    Sub sync2()
        Try
            alxH = Me.Location.Y
            clxh = Cursor.Position.Y
        Catch : End Try
    End Sub

End Class
