' Runs a pop-out picture window that fades in on load and out on close, shows a dropped image file
' scaled to 320 by 240, and can be dragged by its picture, the form or its edge panels. A mouse
' down on Panel1 or Panel2 samples the window edge and the cursor, then starts a timer that
' resizes the window until mouse up. Optionally, the new size or border change is copied to the
' CreatePic sibling windows. Timer1 moves and resizes the window at random according to CPlayer
' check boxes, and Timer5 polls the embedded player to replay an item or pick a random one from
' PlayerControl.ListBox4. The drag handlers share mPrevPos, and most methods discard exceptions in
' an empty Catch.
Option Compare Text
Imports System.IO
Imports System.ComponentModel

Public Class PLAYLISTCOLOR
    ''' <summary>
    ''' Last pointer position, in the coordinates of whichever control raised the latest move,
    ''' shared by the form, picture box, Panel3 and Panel4 drag handlers. Any move without the left
    ''' button resets it, so a drag normally starts from a point recorded on the same control.
    ''' </summary>
    Public mPrevPos As New Point

    ''' <summary>
    ''' Paints all four edge panels dim gray.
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
    ''' Paints all four edge panels beige; Load calls this before the fade-in.
    ''' </summary>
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
    ''' If file is not a Byte array, the cast throws and nothing is written.
    ''' </summary>
    Public Sub SaveResources(ByVal filepath As String, ByVal file As Object)

        Try

            ' The third argument False overwrites any existing file instead of appending. A bad
            ' path or a denied write also lands in the empty Catch, so the caller gets no sign of
            ' failure.
            My.Computer.FileSystem.WriteAllBytes(filepath, CType(file, Byte()), False)

        Catch ex As Exception

        End Try

    End Sub
    Private Sub CreatePic10_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Clears CPlayer's VideoScreen2 before fading; the event is never cancelled, so the
            ' form still closes once the fade ends.
            CPlayer.VideoScreen2.CheckState = CheckState.Unchecked
            ' FadeOut
            Dim iOpacity As Integer = 90
            ' Opacity steps 0.9, 0.8 … 0.1, which is nine steps of 50 ms, so closing waits about
            ' 0.45 s while the UI thread sleeps.
            While iOpacity >= 10
                Opacity = iOpacity / 100
                ' Refresh repaints at once, since Sleep blocks the thread and no paint messages
                ' are handled between steps.
                Me.Refresh()
                System.Threading.Thread.Sleep(50)
                iOpacity -= 10
            End While


        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' True between a picture box mouse down and mouse up while ChangeFrameSize is checked; while
    ''' it is True, moves set the size instead of only the cursor.
    ''' </summary>
    Private _mouseDown As Boolean = False
    Private Sub CreatePic10_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        Try
            ' In frame-size mode the window's right and bottom edges follow the pointer; otherwise
            ' the whole window is dragged.
            If PictureFrameSizer.ChangeFrameSize.Checked = True Then
                If _mouseDown Then
                    ' e.X is in the sender's client coordinates, so with the pointer 200 px right
                    ' of the form's left edge the width becomes 200.
                    Me.Width = e.X
                ElseIf e.X >= Me.Width - 3 Then
                    ' Within 3 px of the right edge the cursor hints at a horizontal resize; a
                    ' width of 300 shows it from X = 297.
                    Me.Cursor = Cursors.VSplit
                Else
                    Me.Cursor = Cursors.Default
                End If
                If _mouseDown Then
                    Me.Height = e.Y
                ElseIf e.Y >= Me.Height - 3 Then
                    ' The height check runs after the width check, so near the bottom edge HSplit
                    ' replaces the VSplit set just above.
                    Me.Cursor = Cursors.HSplit
                Else
                    Me.Cursor = Me.Cursor
                End If

            Else

                ' Offset of the pointer since the last move: a previous point of (10,10) and a
                ' current one of (15,12) give (5,2).
                Dim delta As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
                If e.Button = Windows.Forms.MouseButtons.Left Then
                    Me.Cursor = Cursors.Cross
                    Me.Location += delta
                    ' Moving the window by delta shifts the pointer's client position back by the
                    ' same amount, so e.Location - delta is where it now sits on the moved form.
                    ' In the example (15,12) - (5,2) = (10,10), which keeps the grab point fixed.
                    mPrevPos = e.Location - delta
                Else
                    ' Without the left button only the reference point is refreshed, so the next
                    ' drag starts from the current pointer position rather than an old one.
                    mPrevPos = e.Location
                End If

            End If

        Catch ex As Exception
        End Try
    End Sub
    Private Sub CreatePic10_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            AllowTransparency = True
            pcolorsTrans()
            CreatePictureBox1.AllowDrop = True
            Dim iOpacity As Double = 0.0
            ' Opacity rises 0.0, 0.1 … in 50 ms steps. Adding 0.1 is inexact, so the last pass is
            ' just under 1.1, about a dozen passes in all, and Form.Opacity treats anything above
            ' 1 as fully opaque.
            While iOpacity <= 1.1
                Opacity = iOpacity
                Me.Refresh()
                System.Threading.Thread.Sleep(50)
                iOpacity += 0.1
            End While
            ' The window is set to 23 by 23 only after the fade finishes, so it fades in at its
            ' earlier size.
            Me.Size = New Size(23, 23)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CreatePic10_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Key presses here call CPlayer.keydwnRoutine without passing e, so this handler does
            ' not forward which key was pressed.
            CPlayer.keydwnRoutine()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub CreatePictureBox1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragEnter
        Try
            ' Only file-list data gets an effect. Anything else keeps DragDropEffects.None, which
            ' refuses the drop, so DragDrop is not raised for it.
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If

        Catch ex As Exception

        End Try
    End Sub
    Private Sub CreatePictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseMove
        Try
            ' Mirrors the form's MouseMove so the pointer resizes or drags the window while over
            ' the picture, with e measured from the picture box.
            If PictureFrameSizer.ChangeFrameSize.Checked = True Then
                If _mouseDown Then
                    Me.Width = e.X
                ElseIf e.X >= Me.Width - 3 Then
                    Me.Cursor = Cursors.VSplit
                Else
                    Me.Cursor = Cursors.Default
                End If
                If _mouseDown Then
                    Me.Height = e.Y
                ElseIf e.Y >= Me.Height - 3 Then
                    Me.Cursor = Cursors.HSplit
                Else
                    Me.Cursor = Me.Cursor
                End If
            Else
                ' Dragging from the picture uses the same mPrevPos arithmetic as the form handler
                ' and shares the field with it.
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

    ''' <summary>
    ''' Each tick rereads the interval, then applies whichever random move and resize options are
    ''' checked on CPlayer. Later options overwrite earlier ones, so with both PopOutsWidth and
    ''' PopOutAutoMoveRsize checked, the latter's size wins.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            Dim xx As Integer
            Dim yy As Integer
            Dim x1 As Integer
            Dim y1 As Integer
            ' The interval is reread from CPlayer.PicListTime10 in seconds on every tick: "5"
            ' gives 5000 ms. Text that is not a number, zero or a negative throws here, which
            ' keeps the previous interval, and the rest of the tick still runs.
            Try
                Timer1.Interval = CInt(CPlayer.PicListTime10.Text) * 1000
            Catch
            End Try
            ' Each generator is seeded from a new Guid's hash, so generators created in the same
            ' instant do not share the clock-based default seed and repeat the same numbers.
            Dim ran As System.Random = New System.Random(Guid.NewGuid().GetHashCode())
            Dim ran2 As System.Random = New System.Random(Guid.NewGuid().GetHashCode())
            Dim ran3 As System.Random = New System.Random(Guid.NewGuid().GetHashCode())
            Dim ran4 As System.Random = New System.Random(Guid.NewGuid().GetHashCode())
            Dim ran5 As System.Random = New System.Random(Guid.NewGuid().GetHashCode())
            Dim ran6 As System.Random = New System.Random(Guid.NewGuid().GetHashCode())
            If CPlayer.PopOutAutoMovmnt.CheckState = CheckState.Checked Then
                ' Generate random numbers.
                xx = ran.Next(0, 300)
                yy = ran2.Next(0, 1024)
                ' x1 and y1 are never assigned and stay 0, so the window lands at a screen X of 0
                ' to 299 and a Y of 0 to 1023, because Next excludes its upper bound.
                Location = New Point(xx + x1, yy + y1)

            End If
            If CPlayer.PopOutsWidth.CheckState = CheckState.Checked Then
                Dim ran12 As System.Random = New System.Random(Guid.NewGuid().GetHashCode())
                ' Next(0, 1024) gives 0 to 1023 px; the width and height options each use their
                ' own fresh generator.
                Dim xwidth As Integer = ran12.Next(0, 1024)
                Me.Width = xwidth
            End If

            If CPlayer.PopOutsHeight.CheckState = CheckState.Checked Then
                Dim ran11 As System.Random = New System.Random(Guid.NewGuid().GetHashCode())
                Dim xheight As Integer = ran11.Next(0, 1024)
                Me.Height = xheight
            End If

            If CPlayer.PopOutAutoMoveRsize.CheckState = CheckState.Checked Then
                ' Generate random numbers.
                Dim x As Integer
                Dim y As Integer
                ' ran and ran2 are drawn a second time, so these values differ from the move
                ' above. The width is 0 to 299 and the height 0 to 1023, since y1 is 0.
                x = ran.Next(0, 300)
                y = ran2.Next(0, 1024)
                Size = New Size(x, y + y1)
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub CreatePictureBox1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragDrop
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                ' Extract the data from the DataObject-Container into a string list
                Dim FileList As String() = CType(e.Data.GetData(DataFormats.FileDrop), String())
                ' Only the first dropped file is used and the rest are ignored; a file that is not
                ' an image makes Load throw into the empty Catch.
                Dim File As String = FileList(0)
                ' The current image is captured before Load replaces it, so it can be disposed at
                ' the end.
                Dim oldImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Load(File)
                Dim sz As New Size(320, 240) ' size you prefer
                ' Scales the loaded picture to exactly 320 by 240 pixels, ignoring its aspect
                ' ratio: a 640 by 480 photo is halved, while a 1000 by 500 one is squeezed.
                Dim oldbmp As New Bitmap(CreatePictureBox1.Image, sz)
                ' SetResolution changes only the DPI metadata, to 320 horizontal and 240 vertical;
                ' the pixel size stays 320 by 240.
                oldbmp.SetResolution(320, 240) ' resolution you prefer
                Dim loadedImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Image = oldbmp
                ' The full-size loaded image is disposed only after the box shows the scaled copy,
                ' so the box never holds a disposed image.
                loadedImage.Dispose()
                ' Its loading and error pictures are kept for later loads, so they are not disposed.
                If oldImage IsNot Nothing AndAlso oldImage IsNot CreatePictureBox1.InitialImage AndAlso oldImage IsNot CreatePictureBox1.ErrorImage Then
                    oldImage.Dispose()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CreatePictureBox1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDoubleClick
        Try
            ' Fades 0.9 to 0.1 in 100 ms steps, about 0.9 s. Opacity = 100 then restores full
            ' opacity, because values above 1 are treated as 1.
            Dim iOpacity As Integer = 90
            While iOpacity >= 10
                Opacity = iOpacity / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(100)
                iOpacity -= 10
            End While
            Opacity = 100


            ' The picture is replaced by the FinalArt2 resource before the colour dialog opens,
            ' whether or not a colour is then chosen.
            CreatePictureBox1.Image = My.Resources.FinalArt2

            ' Cancel resets the dialog. OK recolours the text of CPlayer.ChordsDJList1 rather than
            ' anything on this window.
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()

            Else
                CPlayer.ChordsDJList1.ForeColor = ColorDialog1.Color
            End If


        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same load-and-scale sequence as the picture box's DragDrop, for files dropped on the form
    ''' outside the box.
    ''' </summary>
    Private Sub CreatePic10_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Me.DragDrop
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                ' Extract the data from the DataObject-Container into a string list
                Dim FileList As String() = CType(e.Data.GetData(DataFormats.FileDrop), String())
                Dim File As String = FileList(0)
                Dim oldImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Load(File)
                Dim sz As New Size(320, 240) ' size you prefer
                Dim oldbmp As New Bitmap(CreatePictureBox1.Image, sz)
                oldbmp.SetResolution(320, 240) ' resolution you prefer
                Dim loadedImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Image = oldbmp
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
    ''' Accepts file drags over the form itself; the picture box has its own DragEnter check.
    ''' </summary>
    Private Sub CreatePic10_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Me.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.All
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Panel1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDoubleClick
        Try
            ' All three nested checks, including non-empty TAtextOptInput2 text, must pass before
            ' CPlayer.TactCodePlay2 runs. This is independent of the music cue below, so one
            ' double-click can do both.
            If CPlayer.Programming.CheckState = CheckState.Checked Then
                If CPlayer.PictureCollage2.CheckState = CheckState.Checked Then
                    If CPlayer.TAtextOptInput2.Text <> "" Then
                        CPlayer.TactCodePlay2()
                    End If
                End If
            End If

            If PictureFrameSizer.MusicCue.Checked = True Then
                Try
                    ' Answering No exits. The inner Catch hides any error from the cue, so the
                    ' outer handler finishes quietly.
                    If MessageBox.Show("This action will cue on your Video Sound Design Center." & vbCr + vbCr + "Would you like to Continue?" + vbCr + vbCr + "Esta acción programará la selección utilizando el módulo del Centro de Diseño de Sonido y Video." + vbCr + vbCr + "¿Desea Continuar?", "Pelnelia Wizard / El Mago de Pelnelia", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then

                        Dim upperLimit As Integer
                        Dim ss As String
                        ' SelQty2.Text is compared with the number 2 numerically, so "3" passes
                        ' and "1" does not. Text that is not a number throws into the inner Catch,
                        ' and nothing is cued.
                        If CPlayer.SelQty2.Text >= 2 Then
                            ss = InputBox("Enter Selection to Cue for Play." & vbCr + vbCr + "Entrar Selección a Programar para Escuchar.", "Collage Music Cue", "")
                            If ss = "" Then Exit Sub
                            ' The typed text goes into CPlayer.search, and that box is what the
                            ' loop below matches against.
                            CPlayer.search.Text = ss.ToString

                            Dim strRow As String
                            Dim found As Boolean = False
                            ' The upper bound is Count - 1, so an empty list gives -1, the loop
                            ' body never runs and found stays False.
                            upperLimit = CPlayer.CreateListBox2.Items.Count - 1
                            For i As Integer = 0 To upperLimit
                                strRow = CStr(CPlayer.CreateListBox2.Items(i))
                                ' InStr returns a nonzero position on a match, which counts as
                                ' True. An empty search text, as InputBox returns on Cancel, would
                                ' make InStr return 1 for every row that has text, so it ends the
                                ' cue above.
                                If InStr(strRow.ToLower, CPlayer.search.Text.ToLower) Then
                                    ' Each match overwrites the selection, so the last matching
                                    ' row wins. Row i itself is selected, so a duplicate entry
                                    ' resolves to the matching copy.
                                    CPlayer.CreateListBox2.SelectedIndex = i
                                    found = True
                                End If
                                ' srchnum is rewritten on every row, not only on matches, so after
                                ' the loop it holds the last match's 1-based position. Rows "a",
                                ' "b", "ab" searched for "b" end with index 2 and srchnum "3".
                                CPlayer.srchnum.Text = CPlayer.CreateListBox2.SelectedIndex + 1
                            Next
                            ' With no match the list selection is left untouched and the cue ends.
                            If Not found Then Exit Sub

                            Try
                                ' The chain steps the selection back one row from the match, so
                                ' srchnum "5" selects index 3. A match on the first row ("1")
                                ' selects index 0 instead of -1, and values beyond the item count
                                ' also fall back to 0.
                                If CPlayer.srchnum.Text = "-1" Then
                                    CPlayer.CreateListBox2.SelectedIndex = "0"
                                ElseIf CPlayer.srchnum.Text > CPlayer.CreateListBox2.Items.Count Or CPlayer.srchnum.Text < "-1" Then
                                    CPlayer.CreateListBox2.SelectedIndex = "0"
                                ElseIf CPlayer.srchnum.Text = "1" Then
                                    CPlayer.CreateListBox2.SelectedIndex = "0"
                                Else
                                    CPlayer.CreateListBox2.SelectedIndex = CPlayer.CreateListBox2.SelectedIndex - 1
                                End If
                            Catch ex As Exception
                            End Try
                        Else
                            MsgBox("Enter Selections to the Playlist 2." + vbCr + vbCr + "Entrar Selecciones al Listado 2.", MsgBoxStyle.Information, "Pelnelia")
                        End If

                    Else
                        Exit Sub
                    End If
                Catch ex As Exception
                End Try
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' With PopOutPicRbtn checked, pressing starts Timer2 and records the window's left X and the
    ''' cursor's screen X as the first width sample. The ResizeIFrame options instead start Timer4
    ''' to grow or shrink the borders.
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

    Private Sub Panel1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseUp
        Try

            ' All three timers are stopped on release whatever option is now checked, and a final
            ' sync leaves alx and clx at the release point.
            Timer2.Stop()
            sync()
            Timer4.Stop()

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' alx is the window's screen left edge and clx the cursor's screen X, both sampled by sync;
    ''' their difference is the width that Timer2 applies.
    ''' </summary>
    Dim alx, clx As Integer
    Private Sub sync()
        Try
            alx = Me.Location.X
            clx = Cursor.Position.X
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' The width comes from the previous sample before sync takes a new one, so each tick applies a
    ''' cursor position one interval old. A window at X 100 and a cursor at 420 give a width of 320
    ''' on the next tick.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Try
            Me.Width = clx - alx
            sync()
            ' ResizeIFramesAll copies the same width to CreatePic1 to 9 and 11 to 16, fifteen
            ' windows in all.
            If PictureFrameSizer.ResizeIFramesAll.Checked Then
                CreatePic1.Width = clx - alx
                CreatePic2.Width = clx - alx
                CreatePic3.Width = clx - alx
                CreatePic4.Width = clx - alx
                CreatePic5.Width = clx - alx
                CreatePic6.Width = clx - alx
                CreatePic7.Width = clx - alx
                CreatePic8.Width = clx - alx
                CreatePic9.Width = clx - alx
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

    Private Sub Panel2_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDoubleClick
        Try
            ' Double-clicking the bottom edge turns off PelneliaSelect's AudioMix.
            PelneliaSelect.AudioMix.CheckState = CheckState.Unchecked
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Vertical counterpart of Panel1_MouseDown: records the window's top Y and the cursor's screen
    ''' Y, then starts Timer3.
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

    Private Sub Panel2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        Try

            ' Timer3 and Timer4 are stopped whatever option is checked now.
            Timer3.Stop()
            ' The final sample is taken only in pop-out mode, unlike Panel1_MouseUp, which always
            ' syncs.
            If PictureFrameSizer.PopOutPicRbtn.Checked Then
                sync2()
            End If
            Timer4.Stop()


        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' alxH holds the window's screen top and clxh the cursor's screen Y; Timer3 sets the height to
    ''' their difference.
    ''' </summary>
    Dim alxH, clxh As Integer
    Private Sub sync2()
        Try
            alxH = Me.Location.Y
            clxh = Cursor.Position.Y
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Height lags one tick like Timer2's width: a top at 50 and a cursor at 650 give a height of
    ''' 600. All-frames mode copies it to the same fifteen sibling windows.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Try
            Me.Height = clxh - alxH
            sync2()
            If PictureFrameSizer.ResizeIFramesAll.Checked Then
                CreatePic1.Height = clxh - alxH
                CreatePic2.Height = clxh - alxH
                CreatePic3.Height = clxh - alxH
                CreatePic4.Height = clxh - alxH
                CreatePic5.Height = clxh - alxH
                CreatePic6.Height = clxh - alxH
                CreatePic7.Height = clxh - alxH
                CreatePic8.Height = clxh - alxH
                CreatePic9.Height = clxh - alxH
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

    ''' <summary>
    ''' Each tick moves every affected border by 2 px: Panel1 and Panel3 change width, Panel2 and
    ''' Panel4 change height. Without ResizeIFramesAll only this window's four panels change; with
    ''' it, the same change also goes to the four panels of CreatePic1 to 9 and 11 to 16.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        Try
            ' Increase and reduce are tested separately, so with both checked the two blocks
            ' cancel and the borders keep their size.
            If PictureFrameSizer.ResizeIFrameInc.Checked And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                With Panel1
                    .Width += 2
                End With
                With Panel2
                    .Height += 2
                End With
                With Panel3
                    .Width += 2
                End With
                With Panel4
                    .Height += 2
                End With
            End If

            If PictureFrameSizer.ResizeIFrameReduc.Checked And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                With Panel1
                    .Width -= 2
                End With
                With Panel2
                    .Height -= 2
                End With
                With Panel3
                    .Width -= 2
                End With
                With Panel4
                    .Height -= 2
                End With
            End If

            ' All-frames shrink: this window's panels change first, then each sibling's Panel1 to
            ' Panel4 shrink by the same 2 px.
            If PictureFrameSizer.ResizeIFramesAll.Checked And PictureFrameSizer.ResizeIFrameReduc.Checked Then
                With Panel1
                    .Width -= 2
                End With
                With Panel2
                    .Height -= 2
                End With
                With Panel3
                    .Width -= 2
                End With
                With Panel4
                    .Height -= 2
                End With
                With CreatePic2.Panel1
                    .Width -= 2
                End With
                With CreatePic2.Panel2
                    .Height -= 2
                End With
                With CreatePic2.Panel3
                    .Width -= 2
                End With
                With CreatePic2.Panel4
                    .Height -= 2
                End With
                With CreatePic3.Panel1
                    .Width -= 2
                End With
                With CreatePic3.Panel2
                    .Height -= 2
                End With
                With CreatePic3.Panel3
                    .Width -= 2
                End With
                With CreatePic3.Panel4
                    .Height -= 2
                End With
                With CreatePic4.Panel1
                    .Width -= 2
                End With
                With CreatePic4.Panel2
                    .Height -= 2
                End With
                With CreatePic4.Panel3
                    .Width -= 2
                End With
                With CreatePic4.Panel4
                    .Height -= 2
                End With
                With CreatePic5.Panel1
                    .Width -= 2
                End With
                With CreatePic5.Panel2
                    .Height -= 2
                End With
                With CreatePic5.Panel3
                    .Width -= 2
                End With
                With CreatePic5.Panel4
                    .Height -= 2
                End With
                With CreatePic6.Panel1
                    .Width -= 2
                End With
                With CreatePic6.Panel2
                    .Height -= 2
                End With
                With CreatePic6.Panel3
                    .Width -= 2
                End With
                With CreatePic6.Panel4
                    .Height -= 2
                End With
                With CreatePic7.Panel1
                    .Width -= 2
                End With
                With CreatePic7.Panel2
                    .Height -= 2
                End With
                With CreatePic7.Panel3
                    .Width -= 2
                End With
                With CreatePic7.Panel4
                    .Height -= 2
                End With
                With CreatePic8.Panel1
                    .Width -= 2
                End With
                With CreatePic8.Panel2
                    .Height -= 2
                End With
                With CreatePic8.Panel3
                    .Width -= 2
                End With
                With CreatePic8.Panel4
                    .Height -= 2
                End With
                With CreatePic9.Panel1
                    .Width -= 2
                End With
                With CreatePic9.Panel2
                    .Height -= 2
                End With
                With CreatePic9.Panel3
                    .Width -= 2
                End With
                With CreatePic9.Panel4
                    .Height -= 2
                End With
                With CreatePic1.Panel1
                    .Width -= 2
                End With
                With CreatePic1.Panel2
                    .Height -= 2
                End With
                With CreatePic1.Panel3
                    .Width -= 2
                End With
                With CreatePic1.Panel4
                    .Height -= 2
                End With
                With CreatePic11.Panel1
                    .Width -= 2
                End With
                With CreatePic11.Panel2
                    .Height -= 2
                End With
                With CreatePic11.Panel3
                    .Width -= 2
                End With
                With CreatePic11.Panel4
                    .Height -= 2
                End With
                With CreatePic12.Panel1
                    .Width -= 2
                End With
                With CreatePic12.Panel2
                    .Height -= 2
                End With
                With CreatePic12.Panel3
                    .Width -= 2
                End With
                With CreatePic12.Panel4
                    .Height -= 2
                End With
                With CreatePic13.Panel1
                    .Width -= 2
                End With
                With CreatePic13.Panel2
                    .Height -= 2
                End With
                With CreatePic13.Panel3
                    .Width -= 2
                End With
                With CreatePic13.Panel4
                    .Height -= 2
                End With
                With CreatePic14.Panel1
                    .Width -= 2
                End With
                With CreatePic14.Panel2
                    .Height -= 2
                End With
                With CreatePic14.Panel3
                    .Width -= 2
                End With
                With CreatePic14.Panel4
                    .Height -= 2
                End With
                With CreatePic15.Panel1
                    .Width -= 2
                End With
                With CreatePic15.Panel2
                    .Height -= 2
                End With
                With CreatePic15.Panel3
                    .Width -= 2
                End With
                With CreatePic15.Panel4
                    .Height -= 2
                End With
                With CreatePic16.Panel1
                    .Width -= 2
                End With
                With CreatePic16.Panel2
                    .Height -= 2
                End With
                With CreatePic16.Panel3
                    .Width -= 2
                End With
                With CreatePic16.Panel4
                    .Height -= 2
                End With

            End If

            ' All-frames grow mirrors the shrink block with +2 px on the same sixteen windows.
            If PictureFrameSizer.ResizeIFramesAll.Checked And PictureFrameSizer.ResizeIFrameInc.Checked Then
                With Panel1
                    .Width += 2
                End With
                With Panel2
                    .Height += 2
                End With
                With Panel3
                    .Width += 2
                End With
                With Panel4
                    .Height += 2
                End With
                With CreatePic2.Panel1
                    .Width += 2
                End With
                With CreatePic2.Panel2
                    .Height += 2
                End With
                With CreatePic2.Panel3
                    .Width += 2
                End With
                With CreatePic2.Panel4
                    .Height += 2
                End With
                With CreatePic3.Panel1
                    .Width += 2
                End With
                With CreatePic3.Panel2
                    .Height += 2
                End With
                With CreatePic3.Panel3
                    .Width += 2
                End With
                With CreatePic3.Panel4
                    .Height += 2
                End With
                With CreatePic4.Panel1
                    .Width += 2
                End With
                With CreatePic4.Panel2
                    .Height += 2
                End With
                With CreatePic4.Panel3
                    .Width += 2
                End With
                With CreatePic4.Panel4
                    .Height += 2
                End With
                With CreatePic5.Panel1
                    .Width += 2
                End With
                With CreatePic5.Panel2
                    .Height += 2
                End With
                With CreatePic5.Panel3
                    .Width += 2
                End With
                With CreatePic5.Panel4
                    .Height += 2
                End With
                With CreatePic6.Panel1
                    .Width += 2
                End With
                With CreatePic6.Panel2
                    .Height += 2
                End With
                With CreatePic6.Panel3
                    .Width += 2
                End With
                With CreatePic6.Panel4
                    .Height += 2
                End With
                With CreatePic7.Panel1
                    .Width += 2
                End With
                With CreatePic7.Panel2
                    .Height += 2
                End With
                With CreatePic7.Panel3
                    .Width += 2
                End With
                With CreatePic7.Panel4
                    .Height += 2
                End With
                With CreatePic8.Panel1
                    .Width += 2
                End With
                With CreatePic8.Panel2
                    .Height += 2
                End With
                With CreatePic8.Panel3
                    .Width += 2
                End With
                With CreatePic8.Panel4
                    .Height += 2
                End With
                With CreatePic9.Panel1
                    .Width += 2
                End With
                With CreatePic9.Panel2
                    .Height += 2
                End With
                With CreatePic9.Panel3
                    .Width += 2
                End With
                With CreatePic9.Panel4
                    .Height += 2
                End With
                With CreatePic1.Panel1
                    .Width += 2
                End With
                With CreatePic1.Panel2
                    .Height += 2
                End With
                With CreatePic1.Panel3
                    .Width += 2
                End With
                With CreatePic1.Panel4
                    .Height += 2
                End With
                With CreatePic11.Panel1
                    .Width += 2
                End With
                With CreatePic11.Panel2
                    .Height += 2
                End With
                With CreatePic11.Panel3
                    .Width += 2
                End With
                With CreatePic11.Panel4
                    .Height += 2
                End With
                With CreatePic12.Panel1
                    .Width += 2
                End With
                With CreatePic12.Panel2
                    .Height += 2
                End With
                With CreatePic12.Panel3
                    .Width += 2
                End With
                With CreatePic12.Panel4
                    .Height += 2
                End With
                With CreatePic13.Panel1
                    .Width += 2
                End With
                With CreatePic13.Panel2
                    .Height += 2
                End With
                With CreatePic13.Panel3
                    .Width += 2
                End With
                With CreatePic13.Panel4
                    .Height += 2
                End With
                With CreatePic14.Panel1
                    .Width += 2
                End With
                With CreatePic14.Panel2
                    .Height += 2
                End With
                With CreatePic14.Panel3
                    .Width += 2
                End With
                With CreatePic14.Panel4
                    .Height += 2
                End With
                With CreatePic15.Panel1
                    .Width += 2
                End With
                With CreatePic15.Panel2
                    .Height += 2
                End With
                With CreatePic15.Panel3
                    .Width += 2
                End With
                With CreatePic15.Panel4
                    .Height += 2
                End With
                With CreatePic16.Panel1
                    .Width += 2
                End With
                With CreatePic16.Panel2
                    .Height += 2
                End With
                With CreatePic16.Panel3
                    .Width += 2
                End With
                With CreatePic16.Panel4
                    .Height += 2
                End With

            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub Panel3_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseDoubleClick
        Try
            ' Double-clicking the left edge restores PelneliaSelect to a normal window.
            PelneliaSelect.WindowState = FormWindowState.Normal
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Panel3 always drags the window, without the frame-size check or cursor change of the picture
    ''' box handler.
    ''' </summary>
    Private Sub Panel3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseMove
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

    Private Sub Panel4_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseDoubleClick
        Try
            ' Cancel resets the dialog to its defaults. OK clears the panels' background images,
            ' which would otherwise be drawn over the new BackColor, then gives all four the
            ' chosen colour.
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
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Same drag as Panel3, so the window can be moved by either panel.
    ''' </summary>
    Private Sub Panel4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseMove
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
    ''' <summary>
    ''' Set and cleared by the picture box's mouse down and mouse up only while ChangeFrameSize is
    ''' unchecked.
    ''' </summary>
    Private down As Boolean = False
    Private Sub CreatePictureBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseUp
        Try
            ' Releasing in frame-size mode ends the resize by clearing _mouseDown, so later moves
            ' only update the cursor.
            If PictureFrameSizer.ChangeFrameSize.Checked Then
                _mouseDown = False
                Me.Cursor = Cursors.HSplit

            Else
                down = False

            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub CreatePictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDown
        Try
            ' In frame-size mode a press starts resizing, so the next picture box moves set Width
            ' and Height from the pointer.
            If PictureFrameSizer.ChangeFrameSize.Checked Then
                _mouseDown = True
                Me.Cursor = Cursors.HSplit

            Else
                down = True

            End If
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Polls the embedded Windows Media Player; only when it reports stopped does the tick clear
    ''' the URL and choose what to play next.
    ''' </summary>
    Private Sub Timer5_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        Try
            If cmplayer1.playState = WMPLib.WMPPlayState.wmppsStopped Then
                cmplayer1.URL = Nothing

                ' RepeatVid4 replays the saved My.Settings.soundsel4 instead of picking from the
                ' list.
                If PelneliaSelect.RepeatVid4.CheckState = CheckState.Checked Then
                    cmplayer1.URL = My.Settings.soundsel4
                    cmplayer1.Visible = True

                Else
                    If PlayerControl.ListBox4.Items.Count > 0 Then
                        cmplayer1.Refresh()
                        Try
                            Dim R As System.Random = New System.Random(Guid.NewGuid().GetHashCode())
                            ' The count goes through a string and back to Integer. Next(1, count +
                            ' 1) yields 1 to count, so with 3 items the index is 0, 1 or 2.
                            Dim upperLimit As Integer = CStr(PlayerControl.ListBox4.Items.Count)
                            Dim NumAsStr As String = CStr(R.Next(1, upperLimit + 1))
                            Dim NumAsInt As Integer = CInt(NumAsStr)
                            PlayerControl.ListBox4.SelectedIndex = NumAsInt - 1
                            cmplayer1.URL = PlayerControl.ListBox4.SelectedItem
                            cmplayer1.Visible = True
                        Catch ex As Exception
                            ' The Catch repeats the same random pick once; a second failure goes
                            ' to the outer Catch.
                            cmplayer1.Refresh()
                            Dim R As System.Random = New System.Random(Guid.NewGuid().GetHashCode())
                            Dim upperLimit As Integer = CStr(PlayerControl.ListBox4.Items.Count)
                            Dim NumAsStr As String = CStr(R.Next(1, upperLimit + 1))
                            Dim NumAsInt As Integer = CInt(NumAsStr)
                            PlayerControl.ListBox4.SelectedIndex = NumAsInt - 1
                            cmplayer1.URL = PlayerControl.ListBox4.SelectedItem
                            cmplayer1.Visible = True

                        End Try
                    Else
                        ' An empty list switches off this polling, hides the player and disables
                        ' PelneliaSelect.Timer12. Nothing plays until they are re-enabled elsewhere.
                        Timer5.Enabled = False
                        cmplayer1.Visible = False
                        PelneliaSelect.Timer12.Enabled = False
                    End If

                End If


            End If
        Catch ex As Exception
            ' Any failure falls back to the list's current selection, reapplies TrackBar4's volume
            ' and restarts polling, so one failed tick does not leave Timer5 stopped.
            cmplayer1.URL = PlayerControl.ListBox4.SelectedItem
            cmplayer1.settings.volume = PelneliaSelect.TrackBar4.Value
            Timer5.Start()
        End Try
    End Sub

    Private Sub cmplayer1_ErrorEvent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmplayer1.ErrorEvent

    End Sub

    ''' <summary>
    ''' A media error jumps to another random item from ListBox4, using the same 1-to-count draw as
    ''' Timer5. An empty list gives index 0, which is out of range and throws into the empty Catch,
    ''' so nothing changes.
    ''' </summary>
    Private Sub cmplayer1_MediaError(ByVal sender As System.Object, ByVal e As AxWMPLib._WMPOCXEvents_MediaErrorEvent) Handles cmplayer1.MediaError
        Try
            Dim R As System.Random = New System.Random(Guid.NewGuid().GetHashCode())
            Dim upperLimit As Integer = CStr(PlayerControl.ListBox4.Items.Count)
            Dim NumAsStr As String = CStr(R.Next(1, upperLimit + 1))
            Dim NumAsInt As Integer = CInt(NumAsStr)
            PlayerControl.ListBox4.SelectedIndex = NumAsInt - 1
            cmplayer1.URL = PlayerControl.ListBox4.SelectedItem
            cmplayer1.Visible = True
        Catch ex As Exception
        End Try
    End Sub
End Class
