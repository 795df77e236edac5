' Shows a small movable picture frame that takes dropped image files, redraws them at a fixed
' 320x240 size, and lets the user drag the window by the picture or by two edge panels. Holding
' the mouse on Panel1 or Panel2 resizes the frame through timers: the press records the form edge
' and the cursor with sync or sync2, and Timer2 or Timer3 then keeps setting the width or height
' to the gap between them. Timer4 grows or shrinks the edge panels by 2 pixels per tick instead.
' Options read from PictureFrameSizer decide which timer runs and whether the same change is
' copied to the other frames listed. Timer1 opens one address chosen at random and then turns
' itself off.
Option Compare Text
''' <summary>
''' PictureFrameSizer, the CreateText forms and the CreatePic frames are reached through Visual
''' Basic default form instances, so each name here refers to one shared instance of that form, and
''' reading its controls sees whatever the user last set there.
''' </summary>
Public Class AlronexLogo

    ''' <summary>
    ''' Last mouse position in the client coordinates of whichever control raised the move, shared
    ''' by the picture box, Panel3 and Panel4 drag handlers.
    ''' </summary>
    Public mPrevPos As New Point
    Private _mouseDown As Boolean = False
    ''' <summary>
    ''' alx and clx hold the form's left edge and the cursor's screen X as last captured by sync;
    ''' Timer2 sets the width to clx - alx.
    ''' </summary>
    Dim alx As Integer
    Dim clx As Integer
    ''' <summary>
    ''' alxH and clxh are the vertical pair, captured by sync2 and used by Timer3 as clxh - alxH.
    ''' </summary>
    Dim alxH As Integer
    Dim clxh As Integer
    Private down As Boolean = False

    ''' <summary>
    ''' Starts the frame as a 32x32 window whose picture box fills it and accepts drops; any
    ''' exception during setup is swallowed and the form still opens.
    ''' </summary>
    Private Sub AlronexLogo_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            AllowTransparency = True
            Me.CreatePictureBox1.AllowDrop = True
            Me.CreatePictureBox1.Dock = DockStyle.Fill
            Me.Size = New Size(32, 32)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Each tick draws a number from 1 to 30 and opens the address tied to it. Cases 1 to 6 and 20
    ''' always open a fixed address. The other cases first read the Text1 box on one of the
    ''' CreateText forms and fall back to a fixed address only when that box is empty.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        Dim number As Integer
        Dim randclass As New Random(Guid.NewGuid().GetHashCode())
        Try
            ' The upper bound of Random.Next is exclusive, so number runs from 1 through 30. A new
            ' Guid-seeded Random is built on every tick.
            number = randclass.Next(1, 31)

            ' Several numbers share the same target, so some addresses come up more often than
            ' others; for example CreateText5 is read for 9, 13, 17, 21 and 26, five chances in
            ' thirty.
            If number = 1 Then
                Process.Start("https://files.example/promo/Promo1.jpg")

            ElseIf number = 2 Then
                Process.Start("https://files.example/promo/Promo2.jpg")

            ElseIf number = 3 Then
                Process.Start("https://files.example/promo/Promo4.jpg")

            ElseIf number = 4 Then
                Process.Start("https://files.example/promo/Promo3.jpg")

            ElseIf number = 5 Then
                Process.Start("https://files.example/promo/Promo9.jpg")

            ElseIf number = 6 Then
                Process.Start("https://files.example/promo/Promo1.jpg")

            ElseIf number = 7 Then

                ' Any non-empty text is passed to Process.Start as it stands, so the box may hold
                ' a web address or a file path; whatever the shell cannot open raises an exception
                ' that lands in the Catch below.
                If CreateText6.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/Promo6.jpg")
                Else
                    Process.Start(CreateText6.Text1.Text)
                End If
            ElseIf number = 8 Then

                If CreateText7.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/Promo7.jpg")
                Else
                    Process.Start(CreateText7.Text1.Text)
                End If
            ElseIf number = 9 Then

                If CreateText5.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/Promo5.jpg")
                Else
                    Process.Start(CreateText5.Text1.Text)
                End If
            ElseIf number = 10 Then

                If CreateText1.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/Promo10.jpg")
                Else
                    Process.Start(CreateText1.Text1.Text)
                End If
            ElseIf number = 11 Then

                If CreateText4.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/Promo4.jpg")
                Else
                    Process.Start(CreateText4.Text1.Text)
                End If
            ElseIf number = 12 Then

                If CreateText3.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/Promo3.jpg")
                Else
                    Process.Start(CreateText3.Text1.Text)
                End If
            ElseIf number = 13 Then

                If CreateText5.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/Promo5.jpg")
                Else
                    Process.Start(CreateText5.Text1.Text)
                End If
            ElseIf number = 14 Then

                If CreateText2.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/Promo2.jpg")
                Else
                    Process.Start(CreateText2.Text1.Text)
                End If
            ElseIf number = 15 Then

                If CreateText1.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/Promo1.jpg")
                Else
                    Process.Start(CreateText1.Text1.Text)
                End If
            ElseIf number = 16 Then

                If CreateText7.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/Promo7.jpg")
                Else
                    Process.Start(CreateText7.Text1.Text)
                End If
            ElseIf number = 17 Then

                If CreateText5.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/Promo5.jpg")
                Else
                    Process.Start(CreateText5.Text1.Text)
                End If
            ElseIf number = 18 Then

                If CreateText1.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/Promo1.jpg")
                Else
                    Process.Start(CreateText1.Text1.Text)
                End If
            ElseIf number = 19 Then

                If CreateText6.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/Promo6.jpg")
                Else
                    Process.Start(CreateText6.Text1.Text)
                End If
            ElseIf number = 20 Then

                Process.Start("http://www.gallery.example")

            ElseIf number = 21 Then

                If CreateText5.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/Promo5.jpg")
                Else
                    Process.Start(CreateText5.Text1.Text)
                End If
            ElseIf number = 22 Then

                If CreateText4.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/Promo4.jpg")
                Else
                    Process.Start(CreateText4.Text1.Text)
                End If
            ElseIf number = 23 Then

                If CreateText3.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/Promo3.jpg")
                Else
                    Process.Start(CreateText3.Text1.Text)
                End If
            ElseIf number = 24 Then

                If CreateText2.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/Promo1.jpg")
                Else
                    Process.Start(CreateText2.Text1.Text)
                End If
            ElseIf number = 25 Then

                If CreateText4.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/Promo4.jpg")
                Else
                    Process.Start(CreateText4.Text1.Text)
                End If
            ElseIf number = 26 Then

                If CreateText5.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/Promo5.jpg")
                Else
                    Process.Start(CreateText5.Text1.Text)
                End If
            ElseIf number = 27 Then

                If CreateText6.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/Promo6.jpg")
                Else
                    Process.Start(CreateText6.Text1.Text)
                End If
            ElseIf number = 28 Then

                If CreateText7.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/Promo7.jpg")
                Else
                    Process.Start(CreateText7.Text1.Text)
                End If
            ElseIf number = 29 Then

                If CreateText1.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/Promo1.jpg")
                Else
                    Process.Start(CreateText1.Text1.Text)
                End If
            ElseIf number = 30 Then

                If CreateText3.Text1.Text = "" Then
                    Process.Start("https://files.example/promo/Promo3.jpg")
                Else
                    Process.Start(CreateText3.Text1.Text)
                End If
            End If
        Catch ex As Exception
            ' A failed launch from any case, including text typed into a CreateText box, ends here
            ' and opens the gallery address instead.
            Process.Start("http://www.gallery.example")
        End Try

        ' This runs after a normal launch and after a fallback launch alike. It switches the timer
        ' off, so each time the timer is enabled it opens only one address.
        Timer1.Enabled = False

    End Sub

    ''' <summary>
    ''' Only drags that carry files are accepted. Any other data format leaves Effect at None, which
    ''' refuses the drop, so DragDrop is never raised for it.
    ''' </summary>
    Private Sub CreatePictureBox1_DragEnter(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragEnter
        Try
            If (e.Data.GetDataPresent(DataFormats.FileDrop)) Then
                e.Effect = DragDropEffects.All
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Fades the window out and then opens the music address.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDoubleClick
        Dim count As Integer
        Dim my_error As Exception


        Try

            ' Integer / in Visual Basic gives a Double, so 90 / 100 is 0.9 rather than 0. The loop
            ' runs nine times, from 0.9 down to 0.1, with a 100 ms pause between steps, so the UI
            ' thread is blocked for about 0.9 s.
            For count = 90 To 10 Step -10
                Opacity = (count / 100)
                ' Refresh is needed because the loop keeps the message loop busy; without it the
                ' opacity changes would not be painted until the fade had ended.
                Me.Refresh()
                Threading.Thread.Sleep(100)

            Next
            ' Form.Opacity treats values above 1.0 as 1.0, so this puts the window back to fully
            ' opaque once the fade has run.
            Me.Opacity = 100

            Process.Start("http://www.music.example")

        Catch ex As Exception
            my_error = ex
        End Try
    End Sub


    ''' <summary>
    ''' Loads the first dropped file into the picture box and replaces it with a 320x240 copy. Then
    ''' it disposes both the full-size load and the image shown before the drop.
    ''' </summary>
    Private Sub CreatePictureBox1_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragDrop
        Dim data() As String
        Dim fileName As String

        Dim NewScale As New Size(320, 240)
        Dim objBitmap As Bitmap


        Try
            If (e.Data.GetDataPresent(DataFormats.FileDrop)) Then
                data = e.Data.GetData(DataFormats.FileDrop)

                ' Only the first path is used; the other files in a multi-file drop are ignored.
                fileName = data(0)
                ' The current image must be taken before Load, because Load replaces
                ' CreatePictureBox1.Image. If Load throws on a bad file, the Catch leaves the old
                ' image on screen and nothing is disposed.
                Dim oldImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Load(fileName)

                ' The copy is stretched to exactly 320x240 whatever the source aspect ratio; a
                ' 1920x1080 photo, for example, is squeezed horizontally from 16:9 to 4:3.
                objBitmap = New Bitmap(CreatePictureBox1.Image, NewScale)
                ' SetResolution only changes the stored horizontal and vertical dots-per-inch
                ' metadata, not the 320x240 pixel size.
                objBitmap.SetResolution(320, 240)
                ' The full-size image is kept in a local before the box gets the scaled copy, so
                ' it can still be disposed after the swap. Disposing it while it is still shown
                ' would break painting.
                Dim loadedImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Image = objBitmap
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
    ''' Drags the window while the left button is held on the picture, and shows a cross cursor
    ''' during the drag.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseMove
        Dim mDelta As Size
        Try
            ' Movement since the last recorded position, in the picture box's client coordinates.
            mDelta = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                Cursor = Cursors.Cross
                ' Moving the form also moves the picture box under the pointer. Example: with
                ' mPrevPos at (10,10) and the pointer at (15,10), mDelta is (5,0). The form shifts
                ' 5 pixels right and mPrevPos stays (10,10), which is again the pointer's client
                ' position after the shift, so the grab point stays fixed.
                Me.Location += mDelta
                mPrevPos = e.Location - mDelta
            Else
                ' With no button held, the position is only tracked, so when a drag starts the
                ' anchor is the point that was under the cursor.
                mPrevPos = e.Location
            End If
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Resizes the width while Panel1 is held. The width comes from values captured one step
    ''' earlier, and sync then takes fresh values for the next tick. Example: form left at 200 and
    ''' cursor at 520 gives a width of 320, so the display lags the cursor by one timer interval.
    ''' </summary>
    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick
        Try
            Me.Width = clx - alx
            sync()

            ' When the apply-to-all option is checked, the same width goes to every frame listed,
            ' so they end up sharing this frame's width.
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
    ''' Vertical counterpart of Timer2, driven by Panel2 and sync2; form top at 100 and cursor at
    ''' 340 gives a height of 240.
    ''' </summary>
    Private Sub Timer3_Tick(sender As Object, e As System.EventArgs) Handles Timer3.Tick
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
    ''' Runs while Panel1 or Panel2 is held with one of the resize options checked, and moves panel
    ''' sizes by 2 pixels per tick. Panel1 and Panel3 change width, and Panel2 and Panel4 change
    ''' height.
    ''' </summary>
    Private Sub Timer4_Tick(sender As System.Object, e As System.EventArgs) Handles Timer4.Tick
        Try
            ' Without the apply-to-all option, only this form's panels change. If increase and
            ' reduce were both checked, the two blocks would cancel each other on each tick.
            If PictureFrameSizer.ResizeIFrameInc.Checked = True And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                Me.Panel1.Width += 2
                Me.Panel2.Height += 2
                Me.Panel3.Width += 2
                Me.Panel4.Height += 2
            End If

            If PictureFrameSizer.ResizeIFrameReduc.Checked = True And PictureFrameSizer.ResizeIFramesAll.Checked = False Then

                Me.Panel1.Width -= 2
                Me.Panel2.Height -= 2
                Me.Panel3.Width -= 2
                Me.Panel4.Height -= 2

            End If

            ' With the apply-to-all option, the same 2-pixel step is applied to the panels of
            ' every listed frame and to this form's own panels.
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
        Catch
        End Try

    End Sub


    ''' <summary>
    ''' Starts height resizing or panel resizing for as long as Panel2 is held, depending on which
    ''' PictureFrameSizer options are checked.
    ''' </summary>
    Private Sub Panel2_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        Try
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                Timer3.Start()
                ' sync2 runs before the first Timer3 tick, because ticks can only be handled after
                ' this handler returns. Without it, the first tick would use the values left from
                ' an earlier drag and the height would jump.
                sync2()
            End If
            ' Increase and reduce both start the same Timer4, which works out the direction itself
            ' on each tick.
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
    ''' Ends both kinds of resizing. The final sync2 only refreshes the captured values and does not
    ''' change the height.
    ''' </summary>
    Private Sub Panel2_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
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
    ''' Width counterpart of Panel2_MouseDown: Timer2 is started and sync is called at once so the
    ''' first tick starts from the current cursor and edge.
    ''' </summary>
    Private Sub Panel1_MouseDown(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown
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
    ''' Stops width and panel resizing. The sync call here runs whether or not the pop-out option is
    ''' checked.
    ''' </summary>
    Private Sub Panel1_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseUp
        Try
            Timer2.Stop()
            sync()

            Timer4.Stop()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Lets the user pick a colour for all four edge panels.
    ''' </summary>
    Private Sub Panel4_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseDoubleClick
        Try
            If ColorDialog1.ShowDialog = DialogResult.Cancel Then
                ' Cancelling only resets the dialog to its default settings; the panels keep their
                ' current look.
                ColorDialog1.Reset()
            Else
                ' Background images are cleared first, because a panel's background image is
                ' painted over its BackColor and would hide the new colour.
                Me.Panel1.BackgroundImage = Nothing
                Me.Panel2.BackgroundImage = Nothing
                Me.Panel3.BackgroundImage = Nothing
                Me.Panel4.BackgroundImage = Nothing
                Me.Panel1.BackColor = ColorDialog1.Color
                Me.Panel2.BackColor = ColorDialog1.Color
                Me.Panel3.BackColor = ColorDialog1.Color
                Me.Panel4.BackColor = ColorDialog1.Color
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same anchored drag as the picture box handler, so the window can also be moved by Panel3;
    ''' the cursor is left unchanged here.
    ''' </summary>
    Private Sub Panel3_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseMove
        Dim mDelta As Size
        Try
            mDelta = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then

                Me.Location += mDelta

                mPrevPos = e.Location - mDelta
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same anchored drag for Panel4, which also opens the colour dialog on a double-click.
    ''' </summary>
    Private Sub Panel4_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseMove
        Dim mDelta As Size
        Try
            mDelta = New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)

            If e.Button = Windows.Forms.MouseButtons.Left Then
                Me.Location += mDelta
                mPrevPos = e.Location - mDelta
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub


    ''' <summary>
    ''' Captures the form's left edge and the cursor's X, both in screen coordinates, because a
    ''' top-level form's Location is measured on the screen. Their difference is the width Timer2
    ''' applies.
    ''' </summary>
    Private Sub sync()
        'sync via location AND cursor position

        Try
            alx = Me.Location.X
            clx = Windows.Forms.Cursor.Position.X
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Vertical counterpart of sync, storing the form's top and the cursor's Y for Timer3. It is
    ''' public, so code outside this form can refresh the pair as well.
    ''' </summary>
    Public Sub sync2()
        'sync via location AND cursor position

        Try
            alxH = Me.Location.Y
            clxh = Windows.Forms.Cursor.Position.Y
        Catch
        End Try
    End Sub

End Class
