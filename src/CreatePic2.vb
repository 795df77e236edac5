''' <summary>
''' A small frame form that shows a dropped picture and a video player, with four edge panels that
''' both frame the picture and act as handles. On load it fades in and shrinks to 23 by 23 pixels,
''' and it fades out on close. From then on, mouse drags move it, the picture box resizes it, and
''' timers driven by checkboxes on PictureFrameSizer, CPlayer and PelneliaSelect move, size or
''' thicken the frame. Those timers can also apply the same sizes to the other CreatePic forms and
''' PLAYLISTCOLOR. Shared state links the handlers: mPrevPos serves every drag handler, alx/clx and
''' alxH/clxh are written by sync and sync2 and read by Timer2 and Timer3, and _mouseDown passes the
''' picture box's button state to its MouseMove. Timer5 polls the player and picks random
''' PlayerControl playlist entries, and nearly every handler swallows its own exceptions, so a
''' failing step just ends that handler quietly.
''' </summary>
Public Class CreatePic2
    ''' <summary>
    ''' Last pointer position in client coordinates of whichever control raised the move event; the
    ''' form, the picture box, Panel3 and Panel4 all read and write it.
    ''' </summary>
    Public mPrevPos As New Point
    ''' <summary>
    ''' True only while the picture box's button is held with ChangeFrameSize checked; the picture
    ''' box MouseMove then resizes instead of setting the cursor.
    ''' </summary>
    Private _mouseDown As Boolean = False
    ''' <summary>
    ''' The form's left edge in screen X at the last sync; Timer2 takes clx - alx as the new width.
    ''' </summary>
    Dim alx As Integer
    Dim clx As Integer
    ''' <summary>
    ''' Vertical counterparts of alx and clx, written by sync2 and used by Timer3 as clxh - alxH for
    ''' the height.
    ''' </summary>
    Dim alxH As Integer
    Dim clxh As Integer
    ''' <summary>
    ''' Set by the picture box MouseDown and MouseUp only when ChangeFrameSize is unchecked.
    ''' </summary>
    Dim down As Boolean = False


    ''' <summary>
    ''' Paints all four edge panels one flat colour; pcolorsTrans below does the same with Beige.
    ''' </summary>
    Private Sub pcolors()
        Try
            Panel1.BackColor = Color.DimGray
            Panel2.BackColor = Color.DimGray
            Panel3.BackColor = Color.DimGray
            Panel4.BackColor = Color.DimGray
        Catch ex As Exception
        End Try
    End Sub
    Private Sub pcolorsTrans()
        Try
            Panel1.BackColor = Color.Beige
            Panel2.BackColor = Color.Beige
            Panel3.BackColor = Color.Beige
            Panel4.BackColor = Color.Beige
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' file must hold a Byte array, since the runtime conversion to Byte() throws for anything
    ''' else. WriteAllBytes with append False replaces an existing file. Any failure, including a
    ''' bad path or a wrong type, is swallowed, so the caller gets no sign of it.
    ''' </summary>
    Public Sub SaveResources(ByVal filepath As String, ByVal file As Object)
        Try
            Dim bytefile() As Byte = file
            My.Computer.FileSystem.WriteAllBytes(filepath, bytefile, False)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Opacity steps 0.9, 0.8 … 0.1 (nine steps, 50 ms each, about 0.45 s) on the UI thread.
    ''' Refresh is needed because Sleep blocks the message loop, which would otherwise never repaint
    ''' the new opacity.
    ''' </summary>
    Private Sub CreatePic2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            Dim x As Integer = 90
            Do
                Me.Opacity = x / 100
                Me.Refresh()
                Threading.Thread.Sleep(50)
                x -= 10
            Loop Until x < 10
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Dragging moves the form by the pointer's offset from mPrevPos. The client origin moves with
    ''' the form, so mPrevPos is set back to the grab point. Example: the form is grabbed at (10,10)
    ''' and the pointer moves to (15,12). The delta is (5,2), the form shifts by (5,2), and mPrevPos
    ''' becomes (10,10), the same spot in the new client coordinates.
    ''' </summary>
    Private Sub CreatePic2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Try
            Dim DeltaPos As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += DeltaPos
                mPrevPos = e.Location - DeltaPos
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    Private Sub CreatePic2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            '============ FORM BACK COLOR ===============================

            Me.AllowTransparency = True
            ' Without AllowDrop the picture box would raise no DragEnter or DragDrop, so dropped
            ' files would be ignored.
            CreatePictureBox1.AllowDrop = True
            Dim y As Double = 0
            ' Fades in by raising Opacity 0.1 every 50 ms until it passes full, holding the UI
            ' thread for roughly half a second. Refresh repaints each step while Sleep blocks the
            ' message loop.
            Do
                Me.Opacity = y
                Me.Refresh()
                Threading.Thread.Sleep(50)
                y += 0.1
            Loop Until y > 1.1
            ' The image is cleared first so that the black BackColor is what shows on each edge.
            Panel1.BackgroundImage = Nothing
            Panel2.BackgroundImage = Nothing
            Panel3.BackgroundImage = Nothing
            Panel4.BackgroundImage = Nothing
            Panel1.BackColor = Color.Black
            Panel2.BackColor = Color.Black
            Panel3.BackColor = Color.Black
            Panel4.BackColor = Color.Black
            ' The frame starts as a tiny square, to be enlarged afterwards by the resize handlers
            ' or timers.
            Me.Size = New Size(23, 23)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CreatePic2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' The key event data is not passed on, so keydwnRoutine works without knowing which
            ' key was pressed.
            CPlayer.keydwnRoutine()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CreatePictureBox1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragEnter
        Try
            ' Only file drops get an effect. For anything else the effect stays None and the drop
            ' is refused.
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' This handler has two modes. With ChangeFrameSize checked and the button held, the form's
    ''' width and height follow the pointer position inside the picture box; for example, a pointer
    ''' at (200,150) makes the form 200 by 150. With the button up it only hints: within 3 px of the
    ''' right edge it shows VSplit, and within 3 px of the bottom it shows HSplit. The bottom check
    ''' runs second, so HSplit wins in the corner. With ChangeFrameSize unchecked, the box drags the
    ''' form like the form's own MouseMove.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseMove
        Try
            If PictureFrameSizer.ChangeFrameSize.Checked Then
                If _mouseDown Then
                    Me.Width = e.X
                Else
                    If e.X >= Me.Width - 3 Then
                        Me.Cursor = System.Windows.Forms.Cursors.VSplit
                    Else
                        Me.Cursor = System.Windows.Forms.Cursors.Default
                    End If
                End If
                If _mouseDown Then
                    Me.Height = e.Y
                Else
                    If e.Y >= Me.Height - 3 Then
                        Me.Cursor = System.Windows.Forms.Cursors.HSplit
                    Else
                        ' Keeps whatever cursor the width check picked, so VSplit stays when the
                        ' pointer is away from the bottom edge.
                        Me.Cursor = Me.Cursor
                    End If
                End If
            Else
                Dim DeltaPos As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
                If e.Button = Windows.Forms.MouseButtons.Left Then
                    ' The Cross cursor marks a drag in progress; the move math is the same as in
                    ' the form's MouseMove.
                    Me.Cursor = System.Windows.Forms.Cursors.Cross
                    Me.Location += DeltaPos
                    mPrevPos = e.Location - DeltaPos
                Else
                    mPrevPos = e.Location
                End If
            End If
        Catch
        End Try
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ' htdivx and offsetY are never assigned here, so they add 0 to the results below.
            Dim htdivx As Integer
            Dim offsetY As Integer
            Dim rndx As Integer
            Dim rndY As Integer
            ' The text box holds seconds; Interval wants milliseconds. Example: "5" gives 5000.
            ' Non-numeric text, or 0 (Interval must be at least 1), throws; the interval is then
            ' left as it was and the rest of the tick still runs.
            Try
                ' Reading the interval on every tick lets a change in PicListTime10 take effect
                ' from the next tick.
                Timer1.Interval = CInt(CPlayer.PicListTime10.Text) * 1000
            Catch
            End Try


            Dim generator As New System.Random(Guid.NewGuid().GetHashCode())
            '=================== AUTO EFECTO SONG 5 =================================
            Dim rndwdth As Random = New Random(Guid.NewGuid().GetHashCode())
            ' Each Random gets its own seed from a Guid, so these generators give independent
            ' values.
            Dim rndwdth2 As Random = New Random(Guid.NewGuid().GetHashCode())
            Dim rndhbtd As Random = New Random(Guid.NewGuid().GetHashCode())
            Dim frop5w As Random = New Random(Guid.NewGuid().GetHashCode())
            Dim frop5h As Random = New Random(Guid.NewGuid().GetHashCode())

            If CPlayer.PopOutAutoMovmnt.CheckState = CheckState.Checked Then
                ' Position is random: X from 0 to 299 and Y from 0 to 1023, since Next's upper
                ' bound is exclusive. Example: draws of 120 and 800 put the form at (120,800).
                rndx = generator.Next(0, 300)
                rndY = rndwdth.Next(0, 1024)
                Me.Location = New Point(rndx + htdivx, rndY + offsetY)
            End If

            If CPlayer.PopOutsWidth.CheckState = CheckState.Checked Then
                Dim rndw As Random = New Random(Guid.NewGuid().GetHashCode())

                ' Width is drawn from 0 to 1023; the height block below works the same way,
                ' independently.
                Dim valuew As Integer = rndw.Next(0, 1024)
                Me.Width = valuew

            End If


            If CPlayer.PopOutsHeight.CheckState = CheckState.Checked Then
                Dim rndh As Random = New Random(Guid.NewGuid().GetHashCode())

                Dim valueH As Integer = rndh.Next(0, 1024)
                Me.Height = valueH

            End If

            ' This block runs last, so when it is checked its size replaces any width or height
            ' set above: width 0 to 299, height 0 to 1023.
            If CPlayer.PopOutAutoMoveRsize.CheckState = CheckState.Checked Then

                Dim rndx2 As Integer = generator.Next(0, 300)
                Dim rndY2 As Integer = rndwdth.Next(0, 1024)

                Me.Size = New Size(rndx2, rndY2 + offsetY)
            End If


        Catch ex As Exception
        End Try
    End Sub
    Private Sub CreatePictureBox1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragDrop
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                ' Only the first dropped path is used; any other files in a multi-file drop are
                ' ignored.
                Dim paths As String() = e.Data.GetData(DataFormats.FileDrop)
                Dim Name As String = paths(0)
                Dim oldImage As Image = Me.CreatePictureBox1.Image
                ' Load reads the file synchronously, so the image is ready for the scaled copy on
                ' the next line. If the file cannot be read as an image, the exception ends the
                ' handler.
                Me.CreatePictureBox1.Load(Name)
                Dim newSize As New Size(320, 240)
                ' Copies the image into a new 320 by 240 bitmap whatever the source size, so every
                ' dropped picture shows at the same pixel size.
                Dim original As Bitmap = New Bitmap(Me.CreatePictureBox1.Image, newSize)
                ' SetResolution only changes the DPI metadata, to 320 horizontal and 240 vertical;
                ' the pixel size stays 320 by 240.
                original.SetResolution(320, 240)
                Dim loadedImage As Image = Me.CreatePictureBox1.Image
                Me.CreatePictureBox1.Image = original
                ' The full-size loaded image is released as soon as the scaled copy is shown, so
                ' only one bitmap per drop stays alive.
                loadedImage.Dispose()
                ' Its loading and error pictures are kept for later loads, so they are not disposed.
                If oldImage IsNot Nothing AndAlso oldImage IsNot Me.CreatePictureBox1.InitialImage AndAlso oldImage IsNot Me.CreatePictureBox1.ErrorImage Then
                    oldImage.Dispose()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub CreatePictureBox1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDoubleClick
        Try
            '=====================================================================

            Dim x As Integer = 90
            Do
                Me.Opacity = x / 100
                Me.Refresh()
                Threading.Thread.Sleep(100)
                x -= 10
            Loop Until x < 10
            ' Opacity above 1 is taken as fully opaque, so the form reappears at once after the
            ' fade.
            Me.Opacity = 100
            CreatePictureBox1.Image = My.Resources.FinalArt2
            ' Checking this box hands control to whatever PictureFrameSizer does when
            ' AutomfrmColor changes.
            PictureFrameSizer.AutomfrmColor.CheckState = CheckState.Checked

        Catch
        End Try
    End Sub
    Private Sub CreatePic2_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Me.DragDrop
        ' Handles files dropped on the form itself, outside the picture box, with the same load,
        ' scale and dispose steps as the picture box DragDrop.
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                Dim paths As String() = e.Data.GetData(DataFormats.FileDrop)
                Dim Name As String = paths(0)
                Dim oldImage As Image = Me.CreatePictureBox1.Image
                Me.CreatePictureBox1.Load(Name)
                Dim newSize As New Size(320, 240)
                Dim original As Bitmap = New Bitmap(Me.CreatePictureBox1.Image, newSize)
                original.SetResolution(320, 240)
                Dim loadedImage As Image = Me.CreatePictureBox1.Image
                Me.CreatePictureBox1.Image = original
                loadedImage.Dispose()
                ' Its loading and error pictures are kept for later loads, so they are not disposed.
                If oldImage IsNot Nothing AndAlso oldImage IsNot Me.CreatePictureBox1.InitialImage AndAlso oldImage IsNot Me.CreatePictureBox1.ErrorImage Then
                    oldImage.Dispose()
                End If
            End If
        Catch
        End Try
    End Sub

    Private Sub CreatePic2_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Me.DragOver
        Try
            ' The form-level counterpart of the picture box DragEnter: file drops only.
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Pressing Panel1 starts the width follower (Timer2) when PopOutPicRbtn is checked. sync
    ''' records the starting positions before the first tick reads them. Either resize option starts
    ''' Timer4; calling Start on an already running timer has no extra effect.
    ''' </summary>
    Private Sub Panel1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown
        Try
            If PictureFrameSizer.PopOutPicRbtn.Checked Then
                Timer2.Start()
                sync()
            End If
            If PictureFrameSizer.ResizeIFrameInc.Checked Then
                Timer4.Start()
            End If
            If PictureFrameSizer.ResizeIFrameReduc.Checked Then
                Timer4.Start()
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Both timers stop on release whatever option is set. The final sync leaves alx and clx
    ''' matching the form and pointer as they are now.
    ''' </summary>
    Private Sub Panel1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseUp
        Try
            Timer2.Stop()
            sync() 'Add it also here
            Timer4.Stop()

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' clx - alx is the pointer's horizontal distance from the form's left edge, in screen pixels.
    ''' </summary>
    Private Sub sync()
        Try
            alx = Me.Location.X
            clx = Cursor.Position.X
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Width is set from the values of the previous sync and sync runs afterwards, so each tick
    ''' applies where the pointer was one tick earlier. Example: with the form at X=100 and the
    ''' cursor at 420, the width becomes 320. With ResizeIFramesAll checked, the same width goes to
    ''' the 15 other frames listed.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Try
            Me.Width = (clx - alx)
            sync() 'Added on version 2.0.0.0
            If PictureFrameSizer.ResizeIFramesAll.Checked Then
                CreatePic1.Width = (clx - alx)
                CreatePic3.Width = (clx - alx)
                CreatePic4.Width = (clx - alx)
                CreatePic5.Width = (clx - alx)
                CreatePic6.Width = (clx - alx)
                CreatePic7.Width = (clx - alx)
                CreatePic8.Width = (clx - alx)
                CreatePic9.Width = (clx - alx)
                PLAYLISTCOLOR.Width = (clx - alx)
                CreatePic11.Width = (clx - alx)
                CreatePic12.Width = (clx - alx)
                CreatePic13.Width = (clx - alx)
                CreatePic14.Width = (clx - alx)
                CreatePic15.Width = (clx - alx)
                CreatePic16.Width = (clx - alx)
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Vertical twin of Panel1_MouseDown: Timer3 follows the pointer for the height, and sync2
    ''' records the starting positions.
    ''' </summary>
    Private Sub Panel2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        Try
            If PictureFrameSizer.PopOutPicRbtn.Checked Then
                Timer3.Start()
                sync2()
            End If

            If PictureFrameSizer.ResizeIFrameInc.Checked Then
                Timer4.Start()
            End If
            If PictureFrameSizer.ResizeIFrameReduc.Checked Then
                Timer4.Start()
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Unlike Panel1_MouseUp, the final resync here happens only when PopOutPicRbtn is checked.
    ''' </summary>
    Private Sub Panel2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        Try
            Timer3.Stop()
            If PictureFrameSizer.PopOutPicRbtn.Checked Then
                sync2()
            End If
            Timer4.Stop()

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' clxh - alxH is the pointer's vertical distance from the form's top edge, in screen pixels.
    ''' </summary>
    Public Sub sync2()
        Try
            alxH = Me.Location.Y
            clxh = Cursor.Position.Y

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Same one-tick lag as Timer2. Example: with the form top at 50 and the cursor at 290, the
    ''' height becomes 240, and with ResizeIFramesAll checked the other frames get 240 too.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick

        Try
            Me.Height = (clxh - alxH)
            sync2() 'Added on version 2.0.0.0
            If PictureFrameSizer.ResizeIFramesAll.Checked Then
                CreatePic1.Height = (clxh - alxH)
                CreatePic3.Height = (clxh - alxH)
                CreatePic4.Height = (clxh - alxH)
                CreatePic5.Height = (clxh - alxH)
                CreatePic6.Height = (clxh - alxH)
                CreatePic7.Height = (clxh - alxH)
                CreatePic8.Height = (clxh - alxH)
                CreatePic9.Height = (clxh - alxH)
                PLAYLISTCOLOR.Height = (clxh - alxH)
                CreatePic11.Height = (clxh - alxH)
                CreatePic12.Height = (clxh - alxH)
                CreatePic13.Height = (clxh - alxH)
                CreatePic14.Height = (clxh - alxH)
                CreatePic15.Height = (clxh - alxH)
                CreatePic16.Height = (clxh - alxH)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Each tick thickens or thins the border by 2 px: the widths of Panel1 and Panel3 and the
    ''' heights of Panel2 and Panel4. The first two blocks act on this form alone and are skipped
    ''' when ResizeIFramesAll is checked. The last two then apply the same change to this form and
    ''' to the same panels of the 15 other frames. It runs while Panel1 or Panel2 is held.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick

        Try
            ' If both Inc and Reduc were checked, this block and the next would cancel out to no
            ' change.
            If PictureFrameSizer.ResizeIFrameInc.Checked And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                Panel1.Width += 2
                Panel2.Height += 2
                Panel3.Width += 2
                Panel4.Height += 2
            End If

            If PictureFrameSizer.ResizeIFrameReduc.Checked And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                Panel1.Width -= 2
                Panel2.Height -= 2
                Panel3.Width -= 2
                Panel4.Height -= 2
            End If
            ' This form's own panels are changed inside this block as well, because the earlier
            ' blocks skip when ResizeIFramesAll is checked.
            If PictureFrameSizer.ResizeIFramesAll.Checked And PictureFrameSizer.ResizeIFrameReduc.Checked Then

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
            '=======================================================================
            If PictureFrameSizer.ResizeIFramesAll.Checked And PictureFrameSizer.ResizeIFrameInc.Checked Then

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
            '=========================================================================
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Gives Panel3 the same drag behaviour as the form. The delta is measured in Panel3's own
    ''' client coordinates against the shared mPrevPos.
    ''' </summary>
    Private Sub Panel3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseMove
        Try
            Dim DeltaPos As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += DeltaPos
                mPrevPos = e.Location - DeltaPos
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same drag behaviour as Panel3, for Panel4.
    ''' </summary>
    Private Sub Panel4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseMove
        Try
            Dim DeltaPos As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += DeltaPos
                mPrevPos = e.Location - DeltaPos
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Ends a picture-box resize. The HSplit cursor stays until the next MouseMove picks a cursor
    ''' again.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseUp
        Try
            If PictureFrameSizer.ChangeFrameSize.Checked Then
                _mouseDown = False
                Me.Cursor = System.Windows.Forms.Cursors.HSplit
            Else
                down = False
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Starts a picture-box resize in ChangeFrameSize mode; otherwise it only sets down.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDown
        Try
            If PictureFrameSizer.ChangeFrameSize.Checked Then
                _mouseDown = True
                Me.Cursor = System.Windows.Forms.Cursors.HSplit
            Else
                down = True
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Grows or shrinks only this form's four edge panels by 2 px per tick, with no
    ''' ResizeIFramesAll branch. It has no Handles clause, so it runs only when attached at run
    ''' time.
    ''' </summary>
    Private Sub Timer500_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If PictureFrameSizer.ResizeIFrameInc.Checked Then
                Panel1.Width += 2
                Panel2.Height += 2
                Panel3.Width += 2
                Panel4.Height += 2
            End If

            If PictureFrameSizer.ResizeIFrameReduc.Checked Then
                Panel1.Width -= 2
                Panel2.Height -= 2
                Panel3.Width -= 2
                Panel4.Height -= 2
            End If

        Catch
        End Try
    End Sub

    Private Sub Panel4_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseDoubleClick
        Try
            ' Cancel resets the dialog to its defaults and leaves the panels as they were.
            If ColorDialog1.ShowDialog = DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            End If
            ' Background images are cleared so that the chosen BackColor is what shows.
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

    Private Sub cmplayer1_ErrorEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmplayer1.ErrorEvent
    End Sub

    ''' <summary>
    ''' When the player reports a media error, it jumps to a random playlist entry and plays that.
    ''' SelectedItem is assigned to URL, so each list item is expected to be a playable path or
    ''' address.
    ''' </summary>
    Private Sub cmplayer1_MediaError(ByVal sender As System.Object, ByVal e As AxWMPLib._WMPOCXEvents_MediaErrorEvent) Handles cmplayer1.MediaError
        Try
            '===================== AUTO PLAY CONTROL 20'' VIDEOS ================================
            Dim generator As New System.Random(Guid.NewGuid().GetHashCode())
            Dim DataBB As Integer = CInt(PlayerControl.ListBox1.Items.Count)
            ' Next's upper bound is exclusive, so value runs from 1 to Count and the index from
            ' 0 to Count-1. Example: 5 items give indexes 0 to 4. With an empty list setting the
            ' index throws, the Catch swallows it and nothing is loaded.
            Dim value As Integer = CInt(generator.Next(1, (DataBB + 1)))
            PlayerControl.ListBox1.SelectedIndex = value - 1
            cmplayer1.URL = PlayerControl.ListBox1.SelectedItem
            cmplayer1.Visible = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Polls the player. Once it has stopped, it either replays the saved soundsel1 when RepeatVid
    ''' is checked or starts a random playlist entry.
    ''' </summary>
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        Try
            If cmplayer1.playState = WMPLib.WMPPlayState.wmppsStopped Then
                ' The URL is cleared first, so if neither branch below assigns a new one, the
                ' player stays empty.
                cmplayer1.URL = Nothing
                '==================== VIDEO REPEAT ===============================
                If PelneliaSelect.RepeatVid.CheckState = CheckState.Checked Then
                    cmplayer1.URL = My.Settings.soundsel1

                    cmplayer1.Visible = True
                Else '========================= PLAY LIST VIDEOS ==========================================
                    ' With an empty playlist the timer, the player and PelneliaSelect.Timer9 are all
                    ' switched off, so polling ends until something enables Timer5 again.
                    If PlayerControl.ListBox1.Items.Count > 0 Then
                        '==================== AUTO PLAY ===============================
                        cmplayer1.Refresh()
                        ' On a failure the pick is retried once with a fresh generator. If the
                        ' retry also throws, the outer Catch handles it.
                        Try
                            Dim generator As New System.Random(Guid.NewGuid().GetHashCode())
                            Dim DataBB As Integer = CInt(PlayerControl.ListBox1.Items.Count)
                            ' Same pick as in MediaError: with 5 items the index is 0 to 4; one
                            ' item gives index 0.
                            Dim value As Integer = CInt(generator.Next(1, (DataBB + 1)))
                            PlayerControl.ListBox1.SelectedIndex = value - 1
                            cmplayer1.URL = PlayerControl.ListBox1.SelectedItem
                            cmplayer1.Visible = True
                        Catch
                            cmplayer1.Refresh()
                            Dim generator As New System.Random(Guid.NewGuid().GetHashCode())
                            Dim DataBB As Integer = CInt(PlayerControl.ListBox1.Items.Count)
                            Dim value As Integer = CInt(generator.Next(1, (DataBB + 1)))
                            PlayerControl.ListBox1.SelectedIndex = value - 1
                            cmplayer1.URL = PlayerControl.ListBox1.SelectedItem
                            cmplayer1.Visible = True
                        End Try
                    Else
                        Timer5.Enabled = False
                        cmplayer1.Visible = False
                        PelneliaSelect.Timer9.Enabled = False
                    End If
                End If
            End If
        Catch ex As Exception
            ' As a last resort it reloads whatever item is currently selected, reapplies the
            ' volume from TrackBar1 and makes sure Timer5 keeps polling.
            cmplayer1.URL = PlayerControl.ListBox1.SelectedItem
            cmplayer1.settings.volume = PelneliaSelect.TrackBar1.Value
            Timer5.Start()
        End Try
    End Sub

    Private Sub Panel3_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseDoubleClick
        Try
            ' Double-clicking the left edge restores the PelneliaSelect window.
            PelneliaSelect.WindowState = FormWindowState.Normal
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Panel2_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDoubleClick
        Try
            ' Double-clicking the bottom edge turns PelneliaSelect's AudioMix off.
            PelneliaSelect.AudioMix.CheckState = CheckState.Unchecked
        Catch ex As Exception
        End Try
    End Sub
End Class
