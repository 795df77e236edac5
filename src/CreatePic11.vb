Option Compare Text
Imports System.Threading
Imports System.Timers

''' <summary>
''' The form reads and drives other forms through the names CPlayer, PictureFrameSizer, CreatePic1
''' to CreatePic16 and PLAYLISTCOLOR, so its behavior depends on their check boxes and text fields
''' at the moment each event fires.
''' </summary>
Public Class CreatePic11
    ''' <summary>
    ''' Holds the last pointer position in the client coordinates of whichever control raised the
    ''' move event. The form, the picture box, Panel3 and Panel4 all read and write this one field.
    ''' </summary>
    Public mPrevPos As New Point()
#Region "DYNAMIC COLOR APPLY"

    ''' <summary>
    ''' Paints all four frame panels the same gray; any error is swallowed.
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

    ''' <summary>
    ''' Called at the start of Load, so the frame panels are blue only while the window fades in;
    ''' Load sets them to black once the fade ends.
    ''' </summary>
    Private Sub pcolorsTrans()
        Try
            Panel1.BackColor = Color.Blue
            Panel2.BackColor = Color.Blue
            Panel3.BackColor = Color.Blue
            Panel4.BackColor = Color.Blue
        Catch ex As Exception

        End Try

    End Sub


#End Region

#Region "THEME FILE SAVE"

    ''' <summary>
    ''' The file is written with append set to False, so an existing file at filepath is replaced
    ''' rather than extended.
    ''' </summary>
    Sub SaveResources(ByVal filepath As String, ByVal file As Object)
        Try
            ' DirectCast accepts only a Byte array; any other object throws and is silently
            ' ignored.
            My.Computer.FileSystem.WriteAllBytes(filepath, DirectCast(file, Byte()), False)
        Catch
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' True from a picture-box MouseDown to its MouseUp, and only in frame-size mode. Both
    ''' MouseMove handlers read it to choose between resizing the window and only updating the
    ''' cursor.
    ''' </summary>
    Dim _mouseDown As Boolean = False

#Region "CLOSE FORMS"
    ''' <summary>
    ''' Unchecks CPlayer.VideoScreen3 first, then fades the window out before it closes.
    ''' </summary>
    Private Sub CreatePic11_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            CPlayer.VideoScreen3.CheckState = CheckState.Unchecked
            Dim temp2 As Integer = 90
            ' temp2 runs 90, 80 … 10, giving nine steps of 50 ms. Opacity goes from 0.9 to 0.1
            ' over about 0.45 s, and the UI thread is blocked for that time.
            While temp2 >= 10
                Me.Opacity = temp2 / 100
                ' Refresh forces a repaint on each step, because Thread.Sleep keeps the message
                ' loop from painting the new opacity.
                Me.Refresh()
                Thread.Sleep(50)
                temp2 += -10
            End While
        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "MOVING POSITION AND RESIZE PALIES....MOUSE MOVEMMENT"

    ''' <summary>
    ''' Serves two modes, chosen by PictureFrameSizer.ChangeFrameSize: resizing the window from the
    ''' pointer, or dragging the window with the left button.
    ''' </summary>
    Private Sub CreatePic11_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Try

            If PictureFrameSizer.ChangeFrameSize.Checked = True Then

                ' While the button is held, the window's width and height follow the pointer's
                ' client X and Y. With the pointer at (300, 200) the window becomes 300 by 200.
                If _mouseDown = True Then
                    Me.Width = e.X
                Else
                    ' With the button up, the cursor only hints at a resize edge: VSplit within 3
                    ' px of the right edge.
                    If e.X >= Me.Width - 3 Then
                        Me.Cursor = Cursors.VSplit
                    Else
                        Me.Cursor = Cursors.Default
                    End If
                End If

                If _mouseDown = True Then

                    Me.Height = e.Y
                Else
                    ' The height test runs after the width test, so near the bottom-right corner
                    ' HSplit replaces VSplit; otherwise the cursor chosen above is kept.
                    If e.Y >= Me.Height - 3 Then
                        Me.Cursor = Cursors.HSplit
                    Else
                        Me.Cursor = Me.Cursor
                    End If
                End If

            Else

                ' delta is how far the pointer has moved since mPrevPos.
                Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
                If e.Button = Windows.Forms.MouseButtons.Left Then
                    Me.Cursor = Cursors.Cross
                    ' Moving the window by delta shifts the grabbed point, which now sits at
                    ' e.Location - delta in client coordinates. Storing that keeps the grab point
                    ' fixed. For example, mPrevPos (10, 10) and a move to (15, 12) give delta (5,
                    ' 2); the window moves by 5 and 2, and mPrevPos stays (10, 10).
                    Me.Location += delta
                    mPrevPos = e.Location - delta
                Else
                    ' Without the left button, mPrevPos simply tracks the pointer, so the first
                    ' drag event starts from a small delta instead of a jump.
                    mPrevPos = e.Location
                End If

            End If
        Catch ex As Exception

        End Try
    End Sub

#End Region
#Region "FORM LOAD OPACITY AND FULLSCREEN"
    ''' <summary>
    ''' Prepares transparency and drop support, fades in, then sets the frame to black and shrinks
    ''' the window.
    ''' </summary>
    Private Sub CreatePic11_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            AllowTransparency = True
            pcolorsTrans()
            ' Turns on dropping for the picture box so that its DragEnter and DragDrop handlers
            ' below take part.
            CreatePictureBox1.AllowDrop = True
            Dim temp As Double = 0
            ' temp climbs from 0 in 0.1 steps until it passes 1.1, with 50 ms per step. The fade
            ' takes a little over half a second and blocks the UI thread.
            While temp <= 1.1
                Me.Opacity = temp
                Me.Refresh()
                Thread.Sleep(50)
                temp += 0.1
            End While

            ' Clearing the background images lets the black BackColor show across the whole panel.
            Panel1.BackgroundImage = Nothing
            Panel2.BackgroundImage = Nothing
            Panel3.BackgroundImage = Nothing
            Panel4.BackgroundImage = Nothing
            Panel1.BackColor = Color.Black
            Panel2.BackColor = Color.Black
            Panel3.BackColor = Color.Black
            Panel4.BackColor = Color.Black

            ' Runs after the fade, so the window fades in at its designed size and then collapses
            ' to a 23 by 23 square.
            Me.Size = New Size(23, 23)
        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "VIDEO CONTROL DISPLAY KEYS PREVIEW"

    ''' <summary>
    ''' Every key pressed on this window is forwarded to CPlayer.keydwnRoutine; the key itself is
    ''' not passed along.
    ''' </summary>
    Private Sub CreatePic11_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            CPlayer.keydwnRoutine()
        Catch ex As Exception

        End Try

    End Sub
#End Region

#Region "ENABLE DROP IMAGES"
    Private Sub CreatePictureBox1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragEnter
        Try
            ' Only file-drop data gets an effect. Other data keeps the default None, which refuses
            ' the drop, so DragDrop is not raised for it.
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then e.Effect = DragDropEffects.All
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same two-mode logic as the form's MouseMove, but e is measured in the picture box's client
    ''' coordinates. The _mouseDown flag it reads is set by this control's own MouseDown and
    ''' MouseUp, so changes here should be kept in step with the form's copy.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseMove
        Try

            If PictureFrameSizer.ChangeFrameSize.Checked = True Then

                If _mouseDown = True Then
                    Me.Width = e.X
                Else
                    If e.X >= Me.Width - 3 Then
                        Me.Cursor = Cursors.VSplit
                    Else
                        Me.Cursor = Cursors.Default
                    End If
                End If

                If _mouseDown = True Then

                    Me.Height = e.Y
                Else
                    If e.Y >= Me.Height - 3 Then
                        Me.Cursor = Cursors.HSplit
                    Else
                        Me.Cursor = Me.Cursor
                    End If
                End If

            Else

                Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
                If e.Button = Windows.Forms.MouseButtons.Left Then
                    Me.Cursor = Cursors.Cross
                    Me.Location += delta
                    mPrevPos = e.Location - delta
                Else
                    mPrevPos = e.Location
                End If

            End If

        Catch ex As Exception

        End Try

    End Sub

#End Region

#Region "TIMERS CONTROLS APPLYS"

    ''' <summary>
    ''' Each tick first refreshes the timer interval, then applies each random movement option
    ''' checked on CPlayer, in order.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        Dim x As Integer
        Dim y As Integer
        Dim x2 As Integer
        Dim y2 As Integer
        Try

            ' The interval is PicListTime11 in seconds; for example, "5" becomes 5000 ms, starting
            ' from the next tick. Non-numeric text makes CInt throw, and 0 is rejected by
            ' Timer.Interval. Either way the interval stays as it was and the rest of the tick
            ' still runs.
            Try
                Timer1.Interval = CInt(CPlayer.PicListTime11.Text) * 1000
            Catch
            End Try

            ' Each Random is seeded from a new Guid's hash, so instances created within the same
            ' instant still get different sequences.
            Dim moveR As New Random(Guid.NewGuid().GetHashCode())
            Dim moveR2 As New Random(Guid.NewGuid().GetHashCode())
            Dim moveR3 As New Random(Guid.NewGuid().GetHashCode())
            Dim moveR4 As New Random(Guid.NewGuid().GetHashCode())
            Dim moveR5 As New Random(Guid.NewGuid().GetHashCode())
            Dim moveR6 As New Random(Guid.NewGuid().GetHashCode())

            If CPlayer.PopOutAutoMovmnt.CheckState = CheckState.Checked Then
                ' Next's upper bound is exclusive, so the X offset falls in 0 to 449 and the Y
                ' offset in 0 to 1023.
                x = moveR.Next(0, 450)
                y = moveR2.Next(0, 1024)
                Me.Location = New Point(x + x2, y + y2)
            End If

            If CPlayer.PopOutsWidth.CheckState = CheckState.Checked Then
                Dim moveW As New Random(Guid.NewGuid().GetHashCode())
                ' Width is drawn from 0 to 1023; a Random fresh from its own Guid seed is used for
                ' each draw.
                Dim w As Integer = moveW.Next(0, 1024)
                Me.Width = w
            End If

            If CPlayer.PopOutsHeight.CheckState = CheckState.Checked Then
                Dim moveH As New Random(Guid.NewGuid().GetHashCode())
                Dim h As Integer = moveH.Next(0, 1024)
                Me.Height = h
            End If

            If CPlayer.PopOutAutoMoveRsize.CheckState = CheckState.Checked Then
                ' These are the next values from moveR and moveR2, so they differ from those used
                ' for the location. This block runs last, so when it is checked its size replaces
                ' any width or height set just above.
                x = moveR.Next(0, 450)
                y = moveR2.Next(0, 1024)
                Me.Size = New Size(x, y + y2)
            End If

        Catch ex As Exception

        End Try

    End Sub

#End Region

#Region "BACKGROUND IMAGES DRAG OVER APPLY"

    ''' <summary>
    ''' Replaces the picture with the dropped file, stored as a 320 by 240 bitmap, and disposes the
    ''' images it no longer shows.
    ''' </summary>
    Private Sub CreatePictureBox1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragDrop
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then 'Which is drop when you drag between your form and outside application. Allows you to drop.
                Dim files() As String
                ' FileDrop data is an array of file paths; only the first path is used when
                ' several files are dropped.
                files = e.Data.GetData(DataFormats.FileDrop)
                Dim str As String = files(0)
                ' Captured before Load so that it is the image shown before the drop, not the
                ' newly loaded one.
                Dim oldImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Load(str)
                ' The copy is always exactly 320 by 240 pixels whatever the source shape, so a
                ' 1000 by 1000 image is stretched to 4:3.
                Dim NewSizeimg As New Size(320, 240)
                ' The resize reads CreatePictureBox1.Image, which Load has just filled from the
                ' dropped file. A file that cannot be read as an image throws in Load, and the
                ' exception is swallowed.
                Dim imgtoresize As New Bitmap(CreatePictureBox1.Image, NewSizeimg)
                ' SetResolution sets dots per inch (320 horizontal, 240 vertical); it does not
                ' change the pixel size.
                imgtoresize.SetResolution(320, 240)
                Dim loadedImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Image = imgtoresize
                ' The full-size loaded image is disposed only after the box shows the copy, so the
                ' box never holds a disposed image.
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
    ''' Same load, resize and dispose steps as the picture box's DragDrop, for files dropped on the
    ''' form outside the picture box.
    ''' </summary>
    Private Sub CreatePic11_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles Me.DragDrop
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then 'Which is drop when you drag between your form and outside application. Allows you to drop.
                Dim files() As String
                files = e.Data.GetData(DataFormats.FileDrop)
                Dim str As String = files(0)
                Dim oldImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Load(str)
                Dim NewSizeimg As New Size(320, 240)
                Dim imgtoresize As New Bitmap(CreatePictureBox1.Image, NewSizeimg)
                imgtoresize.SetResolution(320, 240)
                Dim loadedImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Image = imgtoresize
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
    ''' Raised repeatedly while the drag moves over the form; setting Effect each time keeps the
    ''' drop allowed.
    ''' </summary>
    Private Sub CreatePic11_DragOver(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles Me.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then e.Effect = DragDropEffects.All
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Does two independent things: it runs CPlayer.TactCodePlay3 when programming is on with
    ''' collage 3 and option text set, then, in music-cue mode, asks for a name and selects the
    ''' matching entry in CPlayer.CreateListBox3. Panel2 and Panel3 hold identical copies of this
    ''' flow.
    ''' </summary>
    Private Sub Panel1_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDoubleClick
        Try
            If CPlayer.Programming.CheckState = CheckState.Checked Then
                If CPlayer.PictureCollage3.CheckState = CheckState.Checked AndAlso CPlayer.TAtextOptInput3.Text <> "" Then
                    CPlayer.TactCodePlay3()
                End If
            End If
            If PictureFrameSizer.MusicCue.Checked = True Then
                Try


                    Dim result5 As DialogResult = MessageBox.Show("This action will cue on your Video Sound Design Center." & ControlChars.Cr & ControlChars.Cr & "Would you like to Continue?" & ControlChars.Cr & ControlChars.Cr & "Esta acción programará la selección utilizando el módulo del Centro de Diseño de Sonido y Video." & ControlChars.Cr & ControlChars.Cr & "¿Desea Continuar?", "Pelnelia Wizard / El Mago de Pelnelia", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

                    If (result5 = DialogResult.Yes) Then

                        ' Compares text with a number, so the text is converted to a number.
                        ' Non-numeric text throws, and the inner Catch ends the cue without any
                        ' message.
                        If CPlayer.SelQty3.Text >= 2 Then

                            Dim message As String
                            Dim found As Boolean = False
                            ' InputBox returns an empty string when the user cancels.
                            message = InputBox("Enter Selection to Cue for Play." & ControlChars.Cr & ControlChars.Cr & "Entrar Selección a Programar para Escuchar.", "Collage Music Cue", "")
                            If message = "" Then Exit Sub
                            ' The search text is stored in CPlayer.search, and the loop reads it
                            ' back from there.
                            CPlayer.search.Text = message.ToString()
                            For x = 0 To CPlayer.CreateListBox3.Items.Count - 1
                                Dim strName As String = CPlayer.CreateListBox3.Items(x)

                                ' The match is a case-insensitive substring test. Later matches
                                ' overwrite earlier ones, so the last matching item wins. An empty
                                ' search would match every item, so a Cancel, which gives one,
                                ' ends the cue above.
                                If InStr(strName.ToLower, CPlayer.search.Text.ToLower) Then
                                    ' Item x itself is selected, so among duplicate names the
                                    ' matching copy is selected.
                                    CPlayer.CreateListBox3.SelectedIndex = x
                                    found = True
                                End If
                                ' Updated on every pass to the current selection plus one. After a
                                ' successful search it holds the 1-based position of the last
                                ' match; for example, matches at indexes 2 and 5 leave "6".
                                CPlayer.srchnum.Text = CPlayer.CreateListBox3.SelectedIndex + 1
                            Next
                            ' With no match, the selection is left as it was, though srchnum
                            ' already shows that old selection plus one.
                            If Not found Then Exit Sub

                            ' A match was found, so srchnum holds 1 up to the item count here. A
                            ' value of 1 ends with index 0 selected. Higher values step the
                            ' selection back one, so a match at index 5 (srchnum "6") leaves index
                            ' 4 selected. The string "0" is converted to the integer index 0.
                            Try

                                If CPlayer.srchnum.Text = "-1" Then
                                    CPlayer.CreateListBox3.SelectedIndex = "0"
                                ElseIf CPlayer.srchnum.Text > CPlayer.CreateListBox3.Items.Count Or CPlayer.srchnum.Text < "-1" Then
                                    CPlayer.CreateListBox3.SelectedIndex = "0"
                                ElseIf CPlayer.srchnum.Text = "1" Then
                                    CPlayer.CreateListBox3.SelectedIndex = "0"
                                Else
                                    CPlayer.CreateListBox3.SelectedIndex = CPlayer.CreateListBox3.SelectedIndex - 1
                                End If

                                Exit Try
                            Catch ex As Exception

                            End Try

                        Else
                            ' Shown when CPlayer.SelQty3 is below 2; the cue needs at least two
                            ' selections.
                            MsgBox("Enter Selections to the Playlist 3." & ControlChars.Cr & ControlChars.Cr & "Entrar Selecciones al Listado 3.", MsgBoxStyle.Information, "Pelnelia")
                        End If

                    End If

                Catch ex As Exception

                End Try

            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' In pop-out mode, starts Timer2 and records the window's left edge and the cursor's screen X
    ''' through sync. Either resize-frame option starts Timer4, and Timer4_Tick chooses the
    ''' direction.
    ''' </summary>
    Private Sub Panel1_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown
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
    ''' Stops both timers whatever mode is set; the final sync stores the last positions.
    ''' </summary>
    Private Sub Panel1_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseUp
        Try

            Timer2.Stop()
            sync()
            Timer4.Stop()
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Screen X of the window's left edge (alx) and of the cursor (clx), refreshed only by sync.
    ''' </summary>
    Private alx As Integer
    Private clx As Integer

    Private Sub sync()
        Try

            alx = Me.Location.X
            clx = Cursor.Position.X
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Width uses the positions saved at the previous sync and then re-syncs, so the right edge
    ''' trails the pointer by one tick. With the left edge at 100 and the cursor at 420, the width
    ''' becomes 320.
    ''' </summary>
    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick
        Try

            Me.Width = clx - alx 'drag width
            sync()
            ' When ResizeIFramesAll is checked, the same width is copied to every sibling frame
            ' window listed.
            If PictureFrameSizer.ResizeIFramesAll.Checked = True Then
                CreatePic1.Width = clx - alx
                CreatePic2.Width = clx - alx
                CreatePic3.Width = clx - alx
                CreatePic4.Width = clx - alx
                CreatePic5.Width = clx - alx
                CreatePic6.Width = clx - alx
                CreatePic7.Width = clx - alx
                CreatePic8.Width = clx - alx
                CreatePic9.Width = clx - alx
                PLAYLISTCOLOR.Width = clx - alx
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
    ''' Same cue flow as Panel1's double-click; keep all three copies in step.
    ''' </summary>
    Private Sub Panel2_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDoubleClick
        Try
            If CPlayer.Programming.CheckState = CheckState.Checked Then
                If CPlayer.PictureCollage3.CheckState = CheckState.Checked AndAlso CPlayer.TAtextOptInput3.Text <> "" Then
                    CPlayer.TactCodePlay3()
                End If
            End If
            If PictureFrameSizer.MusicCue.Checked = True Then
                Try

                    Dim result5 As DialogResult = MessageBox.Show("This action will cue on your Video Sound Design Center." & ControlChars.Cr & ControlChars.Cr & "Would you like to Continue?" & ControlChars.Cr & ControlChars.Cr & "Esta acción programará la selección utilizando el módulo del Centro de Diseño de Sonido y Video." & ControlChars.Cr & ControlChars.Cr & "¿Desea Continuar?", "Pelnelia Wizard / El Mago de Pelnelia", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

                    If (result5 = DialogResult.Yes) Then
                        If CPlayer.SelQty3.Text >= 2 Then

                            Dim message As String
                            Dim found As Boolean = False
                            message = InputBox("Enter Selection to Cue for Play." & ControlChars.Cr & ControlChars.Cr & "Entrar Selección a Programar para Escuchar.", "Collage Music Cue", "")
                            If message = "" Then Exit Sub
                            CPlayer.search.Text = message.ToString()
                            For x = 0 To CPlayer.CreateListBox3.Items.Count - 1
                                Dim strName As String = CPlayer.CreateListBox3.Items(x)

                                If InStr(strName.ToLower, CPlayer.search.Text.ToLower) Then
                                    CPlayer.CreateListBox3.SelectedIndex = x
                                    found = True
                                End If
                                CPlayer.srchnum.Text = CPlayer.CreateListBox3.SelectedIndex + 1
                            Next
                            If Not found Then Exit Sub

                            Try

                                If CPlayer.srchnum.Text = "-1" Then
                                    CPlayer.CreateListBox3.SelectedIndex = "0"
                                ElseIf CPlayer.srchnum.Text > CPlayer.CreateListBox3.Items.Count Or CPlayer.srchnum.Text < "-1" Then
                                    CPlayer.CreateListBox3.SelectedIndex = "0"
                                ElseIf CPlayer.srchnum.Text = "1" Then
                                    CPlayer.CreateListBox3.SelectedIndex = "0"
                                Else
                                    CPlayer.CreateListBox3.SelectedIndex = CPlayer.CreateListBox3.SelectedIndex - 1
                                End If

                            Catch ex As Exception

                            End Try

                        Else
                            MsgBox("Enter Selections to the Playlist 3." & ControlChars.Cr & ControlChars.Cr & "Entrar Selecciones al Listado 3.", MsgBoxStyle.Information, "Pelnelia")
                        End If
                    End If
                Catch ex As Exception

                End Try
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Height counterpart of Panel1_MouseDown: pop-out mode starts Timer3 and records vertical
    ''' positions through sync2.
    ''' </summary>
    Private Sub Panel2_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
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

        Catch ex As Exception

        End Try

    End Sub

    Private Sub Panel2_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        Try
            ' Timer3 is stopped whatever PopOutPicRbtn shows, as Timer2 is in Panel1_MouseUp.
            Timer3.Stop()
            ' Unlike Panel1_MouseUp, the final position sync here happens only in pop-out mode.
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                sync2()
            End If
            Timer4.Stop()
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Screen Y of the window's top edge (alxH) and of the cursor (clxh), refreshed only by sync2.
    ''' </summary>
    Private alxH As Integer
    Private clxh As Integer

    Private Sub sync2()
        Try

            alxH = Me.Location.Y
            clxh = Cursor.Position.Y
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Height is the cursor Y minus the top edge from the previous sync. A top at 200 and a cursor
    ''' at 650 give 450. The height is then copied to the siblings when ResizeIFramesAll is checked.
    ''' </summary>
    Private Sub Timer3_Tick(sender As System.Object, e As System.EventArgs) Handles Timer3.Tick
        Try

            Me.Height = clxh - alxH 'drag height
            sync2()
            If PictureFrameSizer.ResizeIFramesAll.Checked = True Then
                CreatePic1.Height = clxh - alxH
                CreatePic2.Height = clxh - alxH
                CreatePic3.Height = clxh - alxH
                CreatePic4.Height = clxh - alxH
                CreatePic5.Height = clxh - alxH
                CreatePic6.Height = clxh - alxH
                CreatePic7.Height = clxh - alxH
                CreatePic8.Height = clxh - alxH
                CreatePic9.Height = clxh - alxH
                PLAYLISTCOLOR.Height = clxh - alxH
                CreatePic12.Height = clxh - alxH
                CreatePic13.Height = clxh - alxH
                CreatePic14.Height = clxh - alxH
                CreatePic15.Height = clxh - alxH
                CreatePic16.Height = clxh - alxH
            End If

        Catch ex As Exception


        End Try

    End Sub

    ''' <summary>
    ''' Each tick while a panel is held changes the frame by 2 px. Panel1 and Panel3 change width,
    ''' and Panel2 and Panel4 change height, so ten ticks grow or shrink each panel by 20 px.
    ''' </summary>
    Private Sub Timer4_Tick(sender As System.Object, e As System.EventArgs) Handles Timer4.Tick
        Try
            ' The first two blocks act on this window alone, and only when ResizeIFramesAll is
            ' unchecked.
            If PictureFrameSizer.ResizeIFrameInc.Checked = True And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                Panel1.Width += 2
                Panel2.Height += 2
                Panel3.Width += 2
                Panel4.Height += 2
            End If
            If PictureFrameSizer.ResizeIFrameReduc.Checked = True And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                Panel1.Width -= 2
                Panel2.Height -= 2
                Panel3.Width -= 2
                Panel4.Height -= 2
            End If

            ' With ResizeIFramesAll checked, this window's panels change first, then the same four
            ' panels on each listed sibling window.
            If PictureFrameSizer.ResizeIFramesAll.Checked = True And PictureFrameSizer.ResizeIFrameReduc.Checked = True Then
                Panel1.Width -= 2
                Panel2.Height -= 2
                Panel3.Width -= 2
                Panel4.Height -= 2
                CreatePic2.Panel1.Width -= 2
                CreatePic2.Panel2.Height -= 2
                CreatePic2.Panel3.Width -= 2
                CreatePic2.Panel4.Height -= 2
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
                CreatePic1.Panel1.Width -= 2
                CreatePic1.Panel2.Height -= 2
                CreatePic1.Panel3.Width -= 2
                CreatePic1.Panel4.Height -= 2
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

            ' This mirrors the reduce block.
            If PictureFrameSizer.ResizeIFramesAll.Checked = True And PictureFrameSizer.ResizeIFrameInc.Checked = True Then
                Panel1.Width += 2
                Panel2.Height += 2
                Panel3.Width += 2
                Panel4.Height += 2
                CreatePic2.Panel1.Width += 2
                CreatePic2.Panel2.Height += 2
                CreatePic2.Panel3.Width += 2
                CreatePic2.Panel4.Height += 2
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
                CreatePic1.Panel1.Width += 2
                CreatePic1.Panel2.Height += 2
                CreatePic1.Panel3.Width += 2
                CreatePic1.Panel4.Height += 2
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
    ''' Same cue flow as Panel1's double-click; keep all three copies in step.
    ''' </summary>
    Private Sub Panel3_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseDoubleClick
        Try
            If CPlayer.Programming.CheckState = CheckState.Checked Then
                If CPlayer.PictureCollage3.CheckState = CheckState.Checked AndAlso CPlayer.TAtextOptInput3.Text <> "" Then
                    CPlayer.TactCodePlay3()
                End If
            End If
            If PictureFrameSizer.MusicCue.Checked = True Then
                Try

                    Dim result5 As DialogResult = MessageBox.Show("This action will cue on your Video Sound Design Center." & ControlChars.Cr & ControlChars.Cr & "Would you like to Continue?" & ControlChars.Cr & ControlChars.Cr & "Esta acción programará la selección utilizando el módulo del Centro de Diseño de Sonido y Video." & ControlChars.Cr & ControlChars.Cr & "¿Desea Continuar?", "Pelnelia Wizard / El Mago de Pelnelia", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

                    If (result5 = DialogResult.Yes) Then
                        If CPlayer.SelQty3.Text >= 2 Then

                            Dim message As String
                            Dim found As Boolean = False
                            message = InputBox("Enter Selection to Cue for Play." & ControlChars.Cr & ControlChars.Cr & "Entrar Selección a Programar para Escuchar.", "Collage Music Cue", "")
                            If message = "" Then Exit Sub
                            CPlayer.search.Text = message.ToString()
                            For x = 0 To CPlayer.CreateListBox3.Items.Count - 1
                                Dim strName As String = CPlayer.CreateListBox3.Items(x)

                                If InStr(strName.ToLower, CPlayer.search.Text.ToLower) Then
                                    CPlayer.CreateListBox3.SelectedIndex = x
                                    found = True
                                End If
                                CPlayer.srchnum.Text = CPlayer.CreateListBox3.SelectedIndex + 1
                            Next
                            If Not found Then Exit Sub


                            Try

                                If CPlayer.srchnum.Text = "-1" Then
                                    CPlayer.CreateListBox3.SelectedIndex = "0"
                                ElseIf CPlayer.srchnum.Text > CPlayer.CreateListBox3.Items.Count Or CPlayer.srchnum.Text < "-1" Then
                                    CPlayer.CreateListBox3.SelectedIndex = "0"
                                ElseIf CPlayer.srchnum.Text = "1" Then
                                    CPlayer.CreateListBox3.SelectedIndex = "0"
                                Else
                                    CPlayer.CreateListBox3.SelectedIndex = CPlayer.CreateListBox3.SelectedIndex - 1
                                End If

                            Catch
                            End Try

                        Else
                            MsgBox("Enter Selections to the Playlist 3." & ControlChars.Cr & ControlChars.Cr & "Entrar Selecciones al Listado 3.", MsgBoxStyle.Information, "Pelnelia")
                        End If
                    End If
                Catch ex As Exception

                End Try
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Drag-to-move only, with no frame-size mode. It uses the same mPrevPos arithmetic as the
    ''' form's handler and shares that field with it.
    ''' </summary>
    Private Sub Panel3_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseMove
        Try
            Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then

                Me.Location += delta
                mPrevPos = e.Location - delta
            Else

                mPrevPos = e.Location
            End If

        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "PICTUREPANEL'S BACKCOLOR CHANGES"
    ''' <summary>
    ''' Lets the user pick one color for all four frame panels.
    ''' </summary>
    Private Sub Panel4_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseDoubleClick
        Try
            Dim result As DialogResult = ColorDialog1.ShowDialog()
            If result = Windows.Forms.DialogResult.Cancel Then
                ' On Cancel the dialog is reset to its defaults and the panels keep their current
                ' color.
                ColorDialog1.Reset()
                Exit Sub
            End If
            ' Background images are cleared so the chosen BackColor is what shows.
            Panel1.BackgroundImage = Nothing
            Panel2.BackgroundImage = Nothing
            Panel3.BackgroundImage = Nothing
            Panel4.BackgroundImage = Nothing
            Panel1.BackColor = ColorDialog1.Color
            Panel2.BackColor = ColorDialog1.Color
            Panel3.BackColor = ColorDialog1.Color
            Panel4.BackColor = ColorDialog1.Color

        Catch ex As Exception


        End Try
    End Sub

    ''' <summary>
    ''' Same drag-to-move logic as Panel3_MouseMove.
    ''' </summary>
    Private Sub Panel4_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseMove
        Try

            Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If e.Button = Windows.Forms.MouseButtons.Left Then

                Me.Location += delta
                mPrevPos = e.Location - delta
            Else

                mPrevPos = e.Location
            End If

        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "PICTUREBOX MULTI DRAG WITH KEEP RATIO APPLY"
    Dim down As Boolean = False
    ''' <summary>
    ''' In frame-size mode, clearing _mouseDown stops the MouseMove handlers from resizing; the
    ''' cursor is left as HSplit.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseUp(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseUp
        Try
            If PictureFrameSizer.ChangeFrameSize.Checked = True Then
                _mouseDown = False
                Me.Cursor = Cursors.HSplit
            Else
                down = False
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' In frame-size mode, setting _mouseDown makes the picture box's MouseMove resize the window
    ''' until the button is released.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDown
        Try
            If PictureFrameSizer.ChangeFrameSize.Checked = True Then
                _mouseDown = True
                Me.Cursor = Cursors.HSplit
            Else
                down = True
            End If
        Catch
        End Try
    End Sub

#End Region

#Region "CLOSE PROGRAM"

    ''' <summary>
    ''' End stops the whole program at once, without raising FormClosing, so the fade-out and the
    ''' CPlayer.VideoScreen3 update do not run.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDoubleClick
        Try
            End
        Catch
        End Try
    End Sub

#End Region

End Class
