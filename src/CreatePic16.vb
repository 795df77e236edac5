' Runs one pop-out window that shows a dropped picture, a media player or a web browser, framed by
' four edge panels, and acts on forms such as CPlayer and CreatePic5. The pointer drags the
' window, or in resize mode its position sets the window's size; edge-panel presses start timers
' that resize the window or its frame and can copy the change to fifteen sibling forms. Keys F5 to
' F10 and Ctrl shortcuts drive the playlist on CPlayer. The move handlers share mPrevPos, and sync
' and sync2 must run before Timer2 and Timer3 read alx, clx, alxH and clxh. Option Compare Text
' makes string comparisons ignore case.
Option Compare Text

Imports WMPLib

Public Class CreatePic16

    ''' <summary>
    ''' Set only by the picture box's MouseDown in resize mode, and cleared by either MouseUp.
    ''' Because the pressed control captures the mouse, the picture box's MouseMove then does the
    ''' resizing while the button is held.
    ''' </summary>
    Dim _mouseDown As Boolean = False

    ''' <summary>
    ''' Last pointer position in the coordinates of whichever control raised the move. The form,
    ''' picture box, Panel3, Panel4 and TableLayoutPanel1 move handlers all read and write it.
    ''' </summary>
    Public mPrevPos As Point

    ''' <summary>
    ''' sync writes alx as the form's left edge and clx as the cursor's X, both in screen pixels.
    ''' Timer2 sets the width to clx - alx.
    ''' </summary>
    Dim alx, clx As Integer
    ''' <summary>
    ''' The vertical pair for height, written by sync2 and read by Timer3.
    ''' </summary>
    Dim alxH, clxh As Integer
    Dim down As Boolean = False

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
    ''' Load calls this so the edge panels start in Cornsilk. A colour picked with Panel2's
    ''' double-click later replaces it.
    ''' </summary>
    Private Sub pcolorsTrans()
        Try
            Panel1.BackColor = System.Drawing.Color.Cornsilk
            Panel2.BackColor = System.Drawing.Color.Cornsilk
            Panel3.BackColor = System.Drawing.Color.Cornsilk
            Panel4.BackColor = System.Drawing.Color.Cornsilk
        Catch ex As Exception
        End Try

    End Sub
    'SaveResources('File Path', 'File')
    Public Sub SaveResources(ByVal filepath As String, ByVal file As Object)
        ' The cast needs file to be a Byte array. Any other object, or a failed write, throws here
        ' and is swallowed, so callers learn of a failure only by checking the file afterwards, as
        ' the F1 key does.
        Try
            Dim buffer() As Byte = CType(file, Byte())
            ' False replaces an existing file at filepath instead of appending to it.
            My.Computer.FileSystem.WriteAllBytes(filepath, buffer, False)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Before closing, unchecks CPlayer.VideoScreen8 and fades the window out on the UI thread.
    ''' </summary>
    Private Sub CreatePic16_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            CPlayer.VideoScreen8.CheckState = CheckState.Unchecked
            ' Nine steps, i = 90, 80 … 10, give opacity 0.9 down to 0.1, 50 ms apart, so closing
            ' is held for about 450 ms.
            For i = 90 To 10 Step -10
                Me.Opacity = i / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(50)
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CreatePic16_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseMove
        Try
            If PictureFrameSizer.ChangeFrameSize.Checked = True Then
                ' In resize mode the pointer position inside the form becomes its size: a pointer
                ' at (300, 60) makes the form 300 wide and 60 high. With no button held, the
                ' cursor is a splitter only within 3 pixels of the right or bottom edge; the bottom
                ' check runs second, so HSplit wins near the corner.
                If _mouseDown Then Me.Width = e.X Else If e.X >= Me.Width - 3 Then Me.Cursor = Cursors.VSplit Else Me.Cursor = Cursors.Default
                If _mouseDown Then Me.Height = e.Y Else If e.Y >= Me.Height - 3 Then Me.Cursor = Cursors.HSplit Else Me.Cursor = Me.Cursor
                Exit Sub
            End If

            ' Dragging works because moving the form shifts the point under the pointer. If the
            ' grab point is (10, 10) and the pointer moves to (15, 12), the offset is (5, 2) and
            ' the form moves by that much. Storing e.Location - offset puts mPrevPos back at (10,
            ' 10), where the pointer now sits relative to the moved form.
            Dim offset As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If (e.Button() = MouseButtons.Left) Then
                Me.Cursor = Cursors.Cross
                Me.Location += offset
                mPrevPos = e.Location() - offset
            Else
                ' With no left button, mPrevPos just follows the pointer, so the first drag step
                ' is measured from the point where the button went down.
                mPrevPos = e.Location
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Each shortcut below is a separate If, so one key press can match only the branches whose key
    ''' and CPlayer state both fit. An error in an unguarded branch such as F7 ends the handler
    ''' through the outer Catch.
    ''' </summary>
    Private Sub CreatePic16_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        Try
            'Player Control Keyboard Shortcuts
            'Atajos del Teclado del Control del Reproductor
            If My.Computer.Keyboard.CtrlKeyDown = True AndAlso e.KeyCode = Keys.T Then
                Try
                    ' Ctrl+T brings PelneliaSelect up and restores it if it was minimized or
                    ' maximized.
                    PelneliaSelect.Show()
                    PelneliaSelect.WindowState = FormWindowState.Normal
                Catch
                End Try
            End If

            If My.Computer.Keyboard.CtrlKeyDown = True AndAlso e.KeyCode = Keys.Q Then
                Try
                    ' Ctrl+Q clears the LoadScreen setting, then closes CPlayer and the Menu form.
                    My.Settings.LoadScreen = Nothing
                    CPlayer.Close()
                    My.Forms.Menu.Close()
                Catch
                End Try
            End If


            If My.Computer.Keyboard.CtrlKeyDown = True AndAlso e.KeyCode = Keys.C Then
                Try
                    ' Ctrl+C sends a Print Screen keystroke through SendKeys.
                    SendKeys.Send("{PRTSC}")
                Catch
                End Try
            End If

            If e.KeyCode = Keys.F1 Then
                Try
                    ' SaveResources swallows its own errors. If writing failed and no earlier
                    ' copy exists, the PDF is not opened and the site still opens.
                    SaveResources("C:\CmFiles\PelneliaUserGuide.pdf", My.Resources.PelneliaUsersGuide)

                    ' Process.Start with a file path opens it in the program associated with PDF
                    ' files.
                    If My.Computer.FileSystem.FileExists("C:\CmFiles\PelneliaUserGuide.pdf") Then System.Diagnostics.Process.Start("C:\CmFiles\PelneliaUserGuide.pdf")
                    System.Diagnostics.Process.Start("www.sample-links.example")

                Catch
                End Try
            End If
            ' F7 plays from CPlayer's ChordsDJList1, but only while ViewReprod1 is checked.
            ' RepeatCB1 wins over randomItems, and with neither checked the current selection is
            ' played.
            If e.KeyCode = Keys.F7 Then
                If CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                    If CPlayer.RepeatCB1.Checked = True Then
                        ' FormatNumber with 0 decimals turns a count of 1234 into "1,234".
                        CPlayer.TCount.Text = FormatNumber(CStr(CPlayer.ChordsDJList1.Items.Count), 0)
                        ' This is a string comparison, so it goes character by character. "0" is
                        ' not greater than "0", so an empty list plays nothing, while any count
                        ' beginning with 1 to 9 passes.
                        If CPlayer.TCount.Text > "0" Then
                            REVERSEPLAYER.CreatePictureBox1.Enabled = True
                            FOWARDPLAYER.CreatePictureBox1.Enabled = True
                            CPlayer.Unpause1.Enabled = True
                            CPlayer.player1()
                            CPlayer.cmplayer1.Visible = True
                            CPlayer.Unpause1.Enabled = True
                            CPlayer.Unpause1.Visible = False
                            CPlayer.backselec1.Enabled = True
                            CPlayer.fowardselec1.Enabled = True
                            My.Forms.Menu.Unpause.Enabled = True
                            CPlayer.Timer1.Start()
                            CPlayer.Timer7.Start()
                        Else
                        End If
                    ElseIf CPlayer.randomItems.CheckState = CheckState.Checked Then

                        Dim RanIndex As Integer = CPlayer.ChordsDJList1.SelectedIndex

                        RanIndex = CPlayer.ChordsDJList1.SelectedIndex
                        ' A seed taken from a fresh Guid's hash gives each Random its own seed,
                        ' even when several are created in the same tick.
                        Dim ransong As New Random(Guid.NewGuid().GetHashCode())
                        Dim int As Integer = CPlayer.ChordsDJList1.Items.Count
                        ' Next(1, int + 1) gives 1 to Count, so with 5 items it gives 1 to 5, and
                        ' subtracting 1 on the next line gives index 0 to 4. With an empty list
                        ' Next returns 1, and index 0 throws, which ends the handler in the outer
                        ' Catch.
                        CPlayer.randomnum.Text = ransong.Next(1, int + 1)
                        CPlayer.ChordsDJList1.SelectedIndex = CPlayer.randomnum.Text - 1

                        REVERSEPLAYER.CreatePictureBox1.Enabled = True
                        FOWARDPLAYER.CreatePictureBox1.Enabled = True
                        CPlayer.Unpause1.Enabled = True
                        CPlayer.player1()
                        CPlayer.cmplayer1.Visible = True
                        CPlayer.Unpause1.Enabled = True
                        CPlayer.Unpause1.Visible = False
                        CPlayer.backselec1.Enabled = True
                        CPlayer.fowardselec1.Enabled = True
                        My.Forms.Menu.Unpause.Enabled = True
                        ' SelectionRunning, indexingNum1 and TCount are updated after player1
                        ' runs, so they show the item just started as a 1-based position out of
                        ' the total.
                        CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList1.SelectedItem
                        CPlayer.indexingNum1.Text = CPlayer.ChordsDJList1.SelectedIndex + 1
                        CPlayer.TCount.Text = CPlayer.ChordsDJList1.Items.Count

                        ' When PlayerGroup1 is any height other than 195 and AutoOpenPlayers is
                        ' checked, Timer50 is enabled and Groupdown is swapped for GroupUp.
                        If CPlayer.PlayerGroup1.Height <> 195 Then
                            If CPlayer.AutoOpenPlayers.Checked = True Then
                                CPlayer.Groupdown.Visible = False
                                CPlayer.Timer50.Enabled = True
                                CPlayer.GroupUp.Visible = True
                            Else
                                'Nothing to do or happen
                            End If
                        Else
                        End If
                        ' CPlayer's Timer1 and Timer7 start only after player1 has been called for
                        ' the new selection.
                        CPlayer.Timer1.Start()
                        CPlayer.Timer7.Start()
                    Else
                        ' Plays whatever ChordsDJList1 already has selected. This branch also
                        ' copies the item count into trackPlayer1Notplay.
                        REVERSEPLAYER.CreatePictureBox1.Enabled = True
                        FOWARDPLAYER.CreatePictureBox1.Enabled = True
                        CPlayer.Unpause1.Enabled = True
                        CPlayer.player1()
                        CPlayer.cmplayer1.Visible = True
                        CPlayer.Unpause1.Enabled = True
                        CPlayer.Unpause1.Visible = False
                        CPlayer.backselec1.Enabled = True
                        CPlayer.fowardselec1.Enabled = True
                        My.Forms.Menu.Unpause.Enabled = True
                        CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList1.SelectedItem
                        CPlayer.indexingNum1.Text = CPlayer.ChordsDJList1.SelectedIndex + 1
                        CPlayer.TCount.Text = FormatNumber(CStr(CPlayer.ChordsDJList1.Items.Count), 0)

                        CPlayer.trackPlayer1Notplay.Text = CPlayer.ChordsDJList1.Items.Count

                        If CPlayer.PlayerGroup1.Height <> 195 Then
                            If CPlayer.AutoOpenPlayers.Checked = True Then
                                CPlayer.Groupdown.Visible = False
                                CPlayer.Timer50.Enabled = True
                                CPlayer.GroupUp.Visible = True
                            Else
                                'Nothing to do or happen
                            End If
                        Else
                        End If
                        CPlayer.Timer1.Start()
                        CPlayer.Timer7.Start()
                    End If

                Else
                End If
            End If

            ' F6 has two exclusive meanings chosen by ViewReprod1. Unchecked, it plays when TCount
            ' is above "0"; checked, the later F6 block stops playback.
            If e.KeyCode = Keys.F6 AndAlso CPlayer.ViewReprod1.CheckState <> CheckState.Checked Then
                Try
                    ' The same string comparison as for F7: a TCount of "0" leaves everything as
                    ' it is.
                    If CPlayer.TCount.Text > "0" Then
                        REVERSEPLAYER.CreatePictureBox1.Enabled = True
                        FOWARDPLAYER.CreatePictureBox1.Enabled = True
                        CPlayer.Unpause1.Enabled = True
                        CPlayer.player1()
                        CPlayer.cmplayer1.Visible = True
                        ''''''RESUME AND PLAY BUTTON'''''''
                        CPlayer.Unpause1.Enabled = True
                        CPlayer.Unpause1.Visible = False
                        CPlayer.backselec1.Enabled = True
                        CPlayer.fowardselec1.Enabled = True
                        My.Forms.Menu.Unpause.Enabled = True
                    End If
                Catch
                End Try
            End If
            If e.KeyCode = Keys.F9 Then
                ' F9 hides CPlayer's player, playlist and player group, and F10 shows them again;
                ' neither changes what is playing.
                CPlayer.cmplayer1.Visible = False

                CPlayer.ChordsDJList1.Visible = False
                CPlayer.PlayerGroup1.Visible = False
            End If
            If e.KeyCode = Keys.F10 Then
                CPlayer.cmplayer1.Visible = True
                CPlayer.ChordsDJList1.Visible = True
                CPlayer.PlayerGroup1.Visible = True
            End If

            If e.KeyCode = Keys.F5 Then
                If CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                    Try
                        ' At the first item the index stays, and player1 plays that item again.
                        If CPlayer.ChordsDJList1.SelectedIndex > 0 Then CPlayer.ChordsDJList1.SelectedIndex = CPlayer.ChordsDJList1.SelectedIndex - 1

                        ' The same enabling sequence as F7, run after the index has moved back.
                        REVERSEPLAYER.CreatePictureBox1.Enabled = True
                        FOWARDPLAYER.CreatePictureBox1.Enabled = True
                        CPlayer.Unpause1.Enabled = True
                        CPlayer.player1()
                        CPlayer.cmplayer1.Visible = True
                        CPlayer.Unpause1.Enabled = True
                        CPlayer.Unpause1.Visible = False
                        CPlayer.backselec1.Enabled = True
                        CPlayer.fowardselec1.Enabled = True
                        My.Forms.Menu.Unpause.Enabled = True

                        CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList1.SelectedItem
                        CPlayer.indexingNum1.Text = CPlayer.ChordsDJList1.SelectedIndex + 1
                    Catch
                    End Try
                End If
            End If
            If e.KeyCode = Keys.F6 AndAlso CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                Try

                    ' Stopping clears the URL of both CPlayer's and CreatePic5's players, stops
                    ' Timer1 and Timer7, and zeroes the progress bar. Unpause1 stays visible but
                    ' disabled.
                    CPlayer.playselec1.Visible = True
                    CPlayer.Pause1.Visible = True
                    CPlayer.Unpause1.Visible = True
                    CPlayer.Unpause1.Enabled = False
                    CPlayer.Timer1.Stop()
                    CPlayer.Timer7.Stop()
                    CPlayer.ProgressBar1.Value = 0
                    CPlayer.cmplayer1.URL = ""
                    CreatePic5.cmplayer1.URL = ""
                    My.Forms.Menu.Unpause.Enabled = True
                Catch
                End Try
            End If

            If e.KeyCode = Keys.F8 Then
                If CPlayer.ViewReprod1.CheckState = CheckState.Checked Then
                    Try
                        ' Next-track needs at least two items. With a single item, F8 does
                        ' nothing.
                        If CPlayer.ChordsDJList1.Items.Count > 1 Then
                            Try
                                ' Index + 1 moves forward one item. With 3 items at index 2 this
                                ' asks for index 3, which throws, so the inner Catch skips playing
                                ' and the last item stays selected. With no selection, -1 becomes
                                ' 0, the first item.
                                CPlayer.ChordsDJList1.SelectedIndex = CPlayer.ChordsDJList1.SelectedIndex + 1
                                REVERSEPLAYER.CreatePictureBox1.Enabled = True
                                FOWARDPLAYER.CreatePictureBox1.Enabled = True
                                CPlayer.Unpause1.Enabled = True
                                CPlayer.player1()
                                CPlayer.cmplayer1.Visible = True
                                CPlayer.Unpause1.Enabled = True
                                CPlayer.Unpause1.Visible = False
                                CPlayer.backselec1.Enabled = True
                                CPlayer.fowardselec1.Enabled = True
                                My.Forms.Menu.Unpause.Enabled = True
                                CPlayer.SelectionRunning.Text = CPlayer.ChordsDJList1.SelectedItem
                                CPlayer.indexingNum1.Text = CPlayer.ChordsDJList1.SelectedIndex + 1
                            Catch
                            End Try
                        End If
                    Catch ex As Exception
                    End Try
                End If
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub CreatePictureBox1_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragEnter
        Try
            ' Only file drops are accepted; for any other data Effect stays None and the drop is
            ' refused.
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then e.Effect = DragDropEffects.All
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same logic as the form's MouseMove, but e is in picture-box coordinates. In resize mode the
    ''' window's size is the pointer's position inside the picture box, not inside the form.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles CreatePictureBox1.MouseMove
        Try
            If PictureFrameSizer.ChangeFrameSize.Checked = True Then
                If _mouseDown Then Me.Width = e.X Else If e.X >= Me.Width - 3 Then Me.Cursor = Cursors.VSplit Else Me.Cursor = Cursors.Default
                If _mouseDown Then Me.Height = e.Y Else If e.Y >= Me.Height - 3 Then Me.Cursor = Cursors.HSplit Else Me.Cursor = Me.Cursor
                Exit Sub
            End If

            Dim offset As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If (e.Button() = MouseButtons.Left) Then
                Me.Cursor = Cursors.Cross
                Me.Location += offset
                mPrevPos = e.Location() - offset
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Runs on this form's Timer1, not CPlayer's. Each tick can move or resize the window at
    ''' random, depending on four CPlayer check boxes.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ' Each tick resets the interval from PicListTime16 in seconds: "5" gives 5000 ms. Text
            ' that is not a number, or 0, which Timer rejects, throws; the interval is then left
            ' as it was and the rest of the tick still runs. The first tick comes after the
            ' designer's 1000 ms.
            Try
                Timer1.Interval = CInt(CPlayer.PicListTime16.Text) * 1000
            Catch
            End Try
            Dim x As Integer
            Dim y As Integer
            Dim x2 As Integer
            Dim y2 As Integer
            Dim PicWidth As Integer
            Dim PicHeight As Integer
            Dim r As New Random(Guid.NewGuid().GetHashCode())
            Dim r2 As New Random(Guid.NewGuid().GetHashCode())
            Dim r3 As New Random(Guid.NewGuid().GetHashCode())
            Dim r4 As New Random(Guid.NewGuid().GetHashCode())
            Dim r5 As New Random(Guid.NewGuid().GetHashCode())
            Dim r6 As New Random(Guid.NewGuid().GetHashCode())

            ' PicWidth and PicHeight are still 0 here, so the window's top-left corner lands at
            ' (x, y). For example, x = 400 and y = 900 put it at (400, 900), with x from 0 to 749
            ' and y from 0 to 1023.
            If (CPlayer.PopOutAutoMovmnt.CheckState = CheckState.Checked) Then

                x = r.Next(0, 750)
                y = r2.Next(0, 1024)
                Me.Location = New Point(x + PicWidth, y + PicHeight)
            End If

            ' The width is drawn from 0 to 1023; the next block draws the height from its own
            ' generator over the same range.
            If (CPlayer.PopOutsWidth.CheckState = CheckState.Checked) Then
                Dim r11 As New Random(Guid.NewGuid().GetHashCode())
                Dim x11 As Integer
                x11 = r11.Next(0, 1024)
                Me.Width = x11
            End If

            If (CPlayer.PopOutsHeight.CheckState = CheckState.Checked) Then
                Dim r11 As New Random(Guid.NewGuid().GetHashCode())
                Dim y11 As Integer
                y11 = r11.Next(0, 1024)
                Me.Height = y11
            End If
            ' Runs after the separate width and height blocks, so when it is checked its size
            ' overrides theirs. It takes a second draw from r and r2: width 0 to 749, height 0 to
            ' 1023.
            If (CPlayer.PopOutAutoMoveRsize.CheckState = CheckState.Checked) Then
                x2 = r.Next(0, 750)
                y2 = r2.Next(0, 1024)
                Me.Size = New Size(x2, y2 + PicHeight)
            End If

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Only the first dropped file is used; any others are ignored.
    ''' </summary>
    Private Sub CreatePictureBox1_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles CreatePictureBox1.DragDrop
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                Dim MyFiles() As String
                MyFiles = e.Data.GetData(DataFormats.FileDrop)
                Dim MyF As String
                MyF = MyFiles(0)
                ' The old image is taken before Load, because Load replaces
                ' CreatePictureBox1.Image.
                Dim oldImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Load(MyF)
                ' Every picture is scaled to exactly 320×240 whatever its shape. A 640×480 picture
                ' is halved, while a 1920×1080 picture is squeezed more across than down.
                Dim ImageS As System.Drawing.Size = New Size(320, 240)
                Dim Decoded As New Bitmap(CreatePictureBox1.Image, ImageS)
                ' These values set the resolution in dots per inch; the pixel size stays 320×240.
                Decoded.SetResolution(320.0, 240.0)
                Dim loadedImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Image = Decoded
                ' Decoded is its own bitmap, so the full-size picture from the file is no longer
                ' needed once it has been replaced.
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
    ''' A double-click can do two independent things, in this order: run CPlayer.TactCodePlay8 when
    ''' programming and collage mode are on, then, if MusicCue is checked, search playlist 8.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDoubleClick
        Try
            Dim getit As Integer
            Dim find As String
            Dim found As String
            Dim matched As Boolean = False

            If CPlayer.Programming.CheckState = CheckState.Checked Then
                If CPlayer.PictureCollage8.CheckState = CheckState.Checked Then
                    If CPlayer.TAtextOptInput8.Text <> "" Then
                        CPlayer.TactCodePlay8()
                    End If
                End If
            End If
            '********************************************************************************
            'Music Cue
            '********************************************************************************
            If PictureFrameSizer.MusicCue.Checked = True Then
                Try
                    If MessageBox.Show("This action will cue on your Video Sound Design Center." & Chr(13) & Chr(13) _
                                               & "Would you like to Continue?" & Chr(13) & Chr(13) _
                                               & "Esta acción programará la selección utilizando el módulo del Centro de Diseño de Sonido y Video." & Chr(13) & Chr(13) _
                                               & "¿Desea Continuar?", "Pelnelia Wizard / El Mago de Pelnelia", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

                        ' SelQty8's text is converted to a number for this comparison, so at least
                        ' 2 selections are needed. Text that is not a number throws and the Catch
                        ' below skips the cue.
                        If CPlayer.SelQty8.Text >= 2 Then

                            ' Cancel returns an empty string. InStr would find an empty search at
                            ' position 1 in every item, so it ends the cue.
                            find = InputBox("Enter Selection to Cue for Play." & Chr(13) & Chr(13) & _
                                            "Entrar Selección a Programar para Escuchar.", "Collage Music Cue")
                            If find = "" Then Exit Sub
                            CPlayer.search.Text = (find.ToString)
                            ' getit is the last valid index; with an empty list it is -1, and the
                            ' loop does not run.
                            getit = CPlayer.CreateListBox8.Items.Count - 1
                            'Using 'For' construction to go from the top to the bottom of the list
                            '***************Usando la construcción 'Para' a ir desde la parte superior a la inferior de la lista
                            For i As Integer = 0 To getit
                                found = CPlayer.CreateListBox8.Items(i)
                                ' Each match overwrites the selection, so the last matching item
                                ' wins. Item i itself is selected, so duplicates resolve to the
                                ' matching copy.
                                If InStr(found.ToLower, CPlayer.search.Text.ToLower) Then
                                    CPlayer.CreateListBox8.SelectedIndex = i
                                    matched = True
                                End If
                                ' This runs on every pass, so after the loop srchnum holds the
                                ' 1-based position of the last match.
                                CPlayer.srchnum.Text = CPlayer.CreateListBox8.SelectedIndex + 1
                            Next i
                            If Not matched Then Exit Sub
                            ' After the search the selection steps back one. A last match at index
                            ' 4 gives srchnum "5" and selects index 3. A match at index 0 gives
                            ' "1" and stays on index 0, and positions beyond the item count select
                            ' index 0.
                            Try
                                If CPlayer.srchnum.Text = "-1" Then
                                    CPlayer.CreateListBox8.SelectedIndex = 0
                                ElseIf CPlayer.srchnum.Text > CPlayer.CreateListBox8.Items.Count Or CPlayer.srchnum.Text < "-1" Then
                                    CPlayer.CreateListBox8.SelectedIndex = 0
                                ElseIf CPlayer.srchnum.Text = "1" Then
                                    CPlayer.CreateListBox8.SelectedIndex = 0
                                Else
                                    CPlayer.CreateListBox8.SelectedIndex = CPlayer.CreateListBox8.SelectedIndex - 1
                                End If
                            Catch
                            End Try
                        Else
                            ' Shown when playlist 8 has fewer than 2 selections; nothing is
                            ' searched.
                            MsgBox("Enter Selections to the Playlist 8." & Chr(13) & Chr(13) _
                                & "Entrar Selecciones al Listado 8.", MsgBoxStyle.Information, "Pelnelia")
                        End If
                    End If
                Catch ex As System.Exception
                End Try 'Music Cue for Play
            End If
            '********************************************************************************
            'Music Cue
            '********************************************************************************
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same handling as the picture box's DragDrop, for files dropped on the form outside the
    ''' picture box.
    ''' </summary>
    Private Sub CreatePic16_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Me.DragDrop
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                Dim MyFiles() As String
                MyFiles = e.Data.GetData(DataFormats.FileDrop)
                Dim MyF As String
                MyF = MyFiles(0)
                Dim oldImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Load(MyF)
                Dim ImageS As System.Drawing.Size = New Size(320, 240)
                Dim Decoded As New Bitmap(CreatePictureBox1.Image, ImageS)
                Decoded.SetResolution(320.0, 240.0)
                Dim loadedImage As Image = CreatePictureBox1.Image
                CreatePictureBox1.Image = Decoded
                loadedImage.Dispose()
                ' Its loading and error pictures are kept for later loads, so they are not disposed.
                If oldImage IsNot Nothing AndAlso oldImage IsNot CreatePictureBox1.InitialImage AndAlso oldImage IsNot CreatePictureBox1.ErrorImage Then
                    oldImage.Dispose()
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the file-drop effect set while a drag moves over the form, so the drop is allowed on
    ''' release.
    ''' </summary>
    Private Sub CreatePic16_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Me.DragOver
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then e.Effect = DragDropEffects.All
        Catch
        End Try
    End Sub

    Private Sub Panel1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDoubleClick
        Try

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Each enabled mode starts its timer; the matching MouseUp stops both. sync must run before
    ''' Timer2's first tick so it has a starting point.
    ''' </summary>
    Private Sub Panel1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown
        Try
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                Timer2.Start()
                sync()
            Else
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
    ''' Both timers stop on release whatever mode is checked, so a mode changed mid-press still ends
    ''' cleanly.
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
    ''' Both values are in screen pixels, so clx - alx is the cursor's distance from the form's left
    ''' edge.
    ''' </summary>
    Private Sub sync()
        Try
            alx = Me.Location.X
            clx = Cursor.Position.X

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The window is 450 wide when its left edge is at 200 and the cursor at 650. The width uses
    ''' the values from the previous sync before taking new ones, so it trails the cursor by one
    ''' tick.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Try
            Me.Width = clx - alx

            sync()
            ' With ResizeIFramesAll checked, the same width goes to fifteen other forms:
            ' CreatePic1 to 9, PLAYLISTCOLOR and CreatePic11 to 15.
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
                CreatePic11.Width = clx - alx
                CreatePic12.Width = clx - alx
                CreatePic13.Width = clx - alx
                CreatePic14.Width = clx - alx
                CreatePic15.Width = clx - alx
            Else
            End If

        Catch
        End Try
    End Sub
    Private Sub Panel2_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDoubleClick
        Try
            ' Cancel resets the dialog and leaves the panels as they were.
            If ColorDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                ColorDialog1.Reset()
                Exit Sub
            End If
            ' A background image would be drawn over BackColor, so the images are cleared before
            ' the new colour is applied.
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
    ''' Panel2 resizes height as Panel1 resizes width, with Timer3 and sync2 in place of Timer2 and
    ''' sync.
    ''' </summary>
    Private Sub Panel2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        Try

            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                Timer3.Start()
                sync2()
            Else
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

    Private Sub Panel2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseUp
        Try
            Timer3.Stop()
            ' Unlike Panel1's release, sync2 runs only in pop-out mode.
            If PictureFrameSizer.PopOutPicRbtn.Checked = True Then
                sync2()
            Else
            End If
            Timer4.Stop()
        Catch

        End Try
    End Sub

    Private Sub sync2()
        Try
            ' alxH is the form's top edge and clxh the cursor's Y, both in screen pixels.
            alxH = Me.Location.Y
            clxh = Cursor.Position.Y
        Catch
        End Try
    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Try
            ' With the top edge at 100 and the cursor at 400 the height becomes 300. As with
            ' width, it uses the previous tick's values.
            Me.Height = clxh - alxH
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
                CreatePic11.Height = clxh - alxH
                CreatePic12.Height = clxh - alxH
                CreatePic13.Height = clxh - alxH
                CreatePic14.Height = clxh - alxH
                CreatePic15.Height = clxh - alxH
            Else
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Each tick changes the frame by 2 pixels: Panel1 and Panel3 in width, Panel2 and Panel4 in
    ''' height. The first two blocks act on this form only, when ResizeIFramesAll is unchecked. If
    ''' both Inc and Reduc are checked, the +2 and -2 cancel out.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        Try
            If PictureFrameSizer.ResizeIFrameInc.Checked = True And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                Me.Panel1.Width = Me.Panel1.Width + 2
                Me.Panel2.Height = Me.Panel2.Height + 2
                Me.Panel3.Width = Me.Panel3.Width + 2
                Me.Panel4.Height = Me.Panel4.Height + 2

            Else
            End If
            If PictureFrameSizer.ResizeIFrameReduc.Checked = True And PictureFrameSizer.ResizeIFramesAll.Checked = False Then
                Me.Panel1.Width = Me.Panel1.Width - 2
                Me.Panel2.Height = Me.Panel2.Height - 2
                Me.Panel3.Width = Me.Panel3.Width - 2
                Me.Panel4.Height = Me.Panel4.Height - 2
            End If

            ' With ResizeIFramesAll checked, the shrink also reaches the frame panels of the
            ' fifteen other forms.
            If PictureFrameSizer.ResizeIFramesAll.Checked = True And PictureFrameSizer.ResizeIFrameReduc.Checked = True Then
                Me.Panel1.Width = Me.Panel1.Width - 2
                Me.Panel2.Height = Me.Panel2.Height - 2
                Me.Panel3.Width = Me.Panel3.Width - 2
                Me.Panel4.Height = Me.Panel4.Height - 2
                CreatePic2.Panel1.Width = CreatePic2.Panel1.Width - 2
                CreatePic2.Panel2.Height = CreatePic2.Panel2.Height - 2
                CreatePic2.Panel3.Width = CreatePic2.Panel3.Width - 2
                CreatePic2.Panel4.Height = CreatePic2.Panel4.Height - 2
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
                CreatePic1.Panel1.Width = CreatePic1.Panel1.Width - 2
                CreatePic1.Panel2.Height = CreatePic1.Panel2.Height - 2
                CreatePic1.Panel3.Width = CreatePic1.Panel3.Width - 2
                CreatePic1.Panel4.Height = CreatePic1.Panel4.Height - 2

            End If
            ' The grow counterpart of the block above. It runs after it, so with all three boxes
            ' checked the two changes cancel out.
            If PictureFrameSizer.ResizeIFramesAll.Checked = True And PictureFrameSizer.ResizeIFrameInc.Checked = True Then
                Me.Panel1.Width = Me.Panel1.Width + 2
                Me.Panel2.Height = Me.Panel2.Height + 2
                Me.Panel3.Width = Me.Panel3.Width + 2
                Me.Panel4.Height = Me.Panel4.Height + 2

                CreatePic2.Panel1.Width = CreatePic2.Panel1.Width + 2
                CreatePic2.Panel2.Height = CreatePic2.Panel2.Height + 2
                CreatePic2.Panel3.Width = CreatePic2.Panel3.Width + 2
                CreatePic2.Panel4.Height = CreatePic2.Panel4.Height + 2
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
                CreatePic1.Panel1.Width = CreatePic1.Panel1.Width + 2
                CreatePic1.Panel2.Height = CreatePic1.Panel2.Height + 2
                CreatePic1.Panel3.Width = CreatePic1.Panel3.Width + 2
                CreatePic1.Panel4.Height = CreatePic1.Panel4.Height + 2

            End If

        Catch
        End Try
    End Sub

    Private Sub Panel3_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseDoubleClick
        Try
            ' Switches to browser view: transparency off, picture layout and player hidden, the
            ' browser filling the window, and the edge panels shown again.
            AllowTransparency = False

            TableLayoutPanel1.Dock = DockStyle.None
            TableLayoutPanel1.Visible = False
            cmplayer1.Dock = DockStyle.None
            cmplayer1.Visible = False

            WebBrowser1.Dock = DockStyle.Fill
            WebBrowser1.Visible = True

            Panel1.Visible = True
            Panel2.Visible = True
            Panel3.Visible = True
            Panel4.Visible = True

            If MessageBox.Show("Would you like to enter a Web Url Page now?" & Chr(13) & Chr(13) _
                     & Chr(13) & Chr(13) & "Desea entrar una Dirección de Página ahora?" & Chr(13) & Chr(13) _
                           , "Pelnelia Wizard / El Mago de Pelnelia", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Dim askit As String

                askit = InputBox("Enter the Url Page" & Chr(13) & Chr(13) & _
                               "Entrar la Dirección de la Página", "Pelnelia")
                WebBrowser1.Navigate(askit.ToString)
                WebBrowser1.Update()
            Else
                ' Declining the prompt sends the browser to its home page.
                WebBrowser1.GoHome()
                WebBrowser1.Update()
            End If
        Catch ex As Exception

            ' On any error the browser view is forced and sent to its home page.
            TableLayoutPanel1.Dock = DockStyle.None
            TableLayoutPanel1.Visible = False
            WebBrowser1.Dock = DockStyle.Fill
            WebBrowser1.Visible = True
            WebBrowser1.GoHome()
            WebBrowser1.Update()
        End Try
    End Sub

    ''' <summary>
    ''' Drags the window just as the form's MouseMove does, but without the resize mode or the Cross
    ''' cursor.
    ''' </summary>
    Private Sub Panel3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel3.MouseMove
        Try
            Dim offset As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If (e.Button() = MouseButtons.Left) Then
                Me.Location += offset
                mPrevPos = e.Location() - offset
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    Private Sub Panel4_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseDoubleClick
        Try
            ' Switches back to picture view. With TransparencyKey set to Black, black areas of the
            ' window become see-through.
            AllowTransparency = True

            TransparencyKey = Color.Black

            TableLayoutPanel1.Dock = DockStyle.Fill
            TableLayoutPanel1.Visible = True


            WebBrowser1.Dock = DockStyle.None
            WebBrowser1.Visible = False

            ' Once the edge panels are hidden, their double-clicks cannot be reached.
            ' Double-clicking TableLayoutPanel1 is then the way back to browser view.
            Panel1.Visible = False
            Panel2.Visible = False
            Panel3.Visible = False
            Panel4.Visible = False
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Panel4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel4.MouseMove
        Try
            Dim offset As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If (e.Button() = MouseButtons.Left) Then
                Me.Location += offset
                mPrevPos = e.Location() - offset
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    Private Sub CreatePic16_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try


            ' Transparency is on from the start, and the edge panels get their Cornsilk colour
            ' before the fade-in.
            AllowTransparency = True
            pcolorsTrans()
            CreatePictureBox1.AllowDrop = True
            ' The 0.0 start makes i a Double. Opacity rises in steps of 0.1, 50 ms apart, from 0
            ' up to at most 1.1, which holds the UI thread for about half a second.
            For i = 0.0 To 1.1 Step 0.1
                Me.Opacity = i
                Me.Refresh()
                System.Threading.Thread.Sleep(50)
            Next

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Ends a resize begun on the picture box. Outside resize mode only the down flag is cleared.
    ''' </summary>
    Private Sub CreatePic16_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        Try
            If PictureFrameSizer.ChangeFrameSize.Checked = True Then
                _mouseDown = False
                Me.Cursor = Cursors.HSplit
            Else

                down = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CreatePictureBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseUp
        Try
            If PictureFrameSizer.ChangeFrameSize.Checked = True Then
                _mouseDown = False
                Me.Cursor = Cursors.HSplit
            Else

                down = False
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' In resize mode a press arms _mouseDown, so the following moves set the window size from the
    ''' pointer instead of dragging it.
    ''' </summary>
    Private Sub CreatePictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CreatePictureBox1.MouseDown
        Try
            If PictureFrameSizer.ChangeFrameSize.Checked = True Then

                _mouseDown = True

                Me.Cursor = Cursors.HSplit

            Else

                down = True
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CurrentPage_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CurrentPage.MouseClick
        Try
            ' Fades out over 9 steps of 100 ms, about 0.9 s. Form.Opacity caps values above 1, so
            ' the 100 that follows restores full opacity.
            For i = 90 To 10 Step -10
                Me.Opacity = i / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(100)
            Next
            Me.Opacity = 100
            Try
                System.Diagnostics.Process.Start("www." + CurrentPage.Text)

            Catch ex2 As Exception
                System.Diagnostics.Process.Start("http://www.sample-links.example")
            End Try
        Catch ex1 As Exception
        End Try
    End Sub

    Private Sub CurrentPage_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CurrentPage.TextChanged
        Try

            ' Every change to CurrentPage is copied to CreatePic9's news display and CreatePic5's
            ' web page display.
            CreatePic9.CurrentNewsDisp.Text = CurrentPage.Text
            CreatePic5.CurrentWebPageDisp.Text = CurrentPage.Text
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PelneliaPreview_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PelneliaPreview.MouseClick
        Try
            ' An empty CurrentPage does nothing here: no fade and no fallback site, unlike a click
            ' on CurrentPage itself.
            If CurrentPage.Text = "" Then
                Exit Sub
            End If

            For i = 90 To 10 Step -10
                Me.Opacity = i / 100
                Me.Refresh()
                System.Threading.Thread.Sleep(100)
            Next
            Me.Opacity = 100
            System.Diagnostics.Process.Start("www." + CurrentPage.Text)

        Catch ex As Exception
        End Try
    End Sub
    '<summary>
    'Navigates to the URL in the TextBox
    '</summary>
    Private Sub DirectAccess_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DirectAccess.MouseClick

        Try
            If LinkToLookFor.Text = "" Then
                MsgBox("Enter a Page" & Chr(13) & "Entrar una Página", MsgBoxStyle.Information, "Pelnelia")
            Else
                For i = 90 To 10 Step -10
                    Me.Opacity = i / 100
                    Me.Refresh()
                    System.Threading.Thread.Sleep(100)
                Next
                Me.Opacity = 100
                CreatePic5.WebBrowser1.Navigate("www." & LinkToLookFor.Text)
                CreatePic5.WebBrowser1.Update()
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub WebPreview_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebPreview.CheckedChanged
        Try
            ' Checking swaps CreatePic9's Start button for its Stop button and opens UserMessage
            ' showing only Msg2. Unchecking swaps the buttons back and leaves UserMessage as it
            ' is.
            If WebPreview.CheckState = CheckState.Checked Then
                CreatePic9.StartOperations.Visible = False
                CreatePic9.StopOperations.Visible = True
                UserMessage.Show()
                UserMessage.Msg1.Visible = False
                UserMessage.Label1.Visible = False
                UserMessage.Msg2.Visible = True
            Else
                CreatePic9.StartOperations.Visible = True
                CreatePic9.StopOperations.Visible = False

            End If

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Lets the window be dragged by its picture layout, using the same offset logic as the form's
    ''' MouseMove.
    ''' </summary>
    Private Sub TableLayoutPanel1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TableLayoutPanel1.MouseMove
        Try
            Dim offset As New Size(e.X - mPrevPos.X, e.Y - mPrevPos.Y)
            If (e.Button() = MouseButtons.Left) Then
                Me.Location += offset
                mPrevPos = e.Location() - offset
            Else
                mPrevPos = e.Location
            End If
        Catch
        End Try
    End Sub

    Private Sub LinkToLookFor_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LinkToLookFor.KeyPress
        Try
            If Asc(e.KeyChar) = 13 Then
                CreatePic5.WebBrowser1.Navigate(LinkToLookFor.Text)
                CreatePic5.WebBrowser1.Update()
                If CreatePic9.ActivateVoiceMan.CheckState = CheckState.Checked Then
                    Try
                        Dim ReadText = LinkToLookFor.Text

                        ' SAPI.SpVoice is created late-bound through COM. If speech is
                        ' unavailable, the inner Catch skips it without affecting navigation.
                        Dim Speaker = CreateObject("SAPI.spvoice")
                        Speaker.Speak(ReadText)
                    Catch ex As Exception
                    End Try
                End If

            End If
        Catch
        End Try
    End Sub
    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        Try
            ' Acts only once the player has stopped, so each tick while media plays does nothing.
            If cmplayer1.playState = WMPPlayState.wmppsStopped Then
                If PelneliaSelect.RepeatVid2.CheckState = CheckState.Checked Then

                    ' With RepeatVid2 checked, the same saved item, My.Settings.soundsel2, is
                    ' loaded again.
                    cmplayer1.URL = My.Settings.soundsel2

                    cmplayer1.Visible = True
                Else
                    If PlayerControl.ListBox2.Items.Count > 0 Then
                        Dim x As Integer
                        Dim r As New Random(Guid.NewGuid().GetHashCode())
                        ' Next(0, Count) gives a valid index: 4 items give 0 to 3.
                        x = r.Next(0, PlayerControl.ListBox2.Items.Count)

                        PlayerControl.ListBox2.SelectedIndex = x

                        cmplayer1.URL = PlayerControl.ListBox2.SelectedItem
                        cmplayer1.Visible = True
                    Else
                        ' An empty list stops this timer and PelneliaSelect.Timer9 and hides the
                        ' player.
                        Timer5.Enabled = False
                        cmplayer1.Visible = False
                        PelneliaSelect.Timer9.Enabled = False
                    End If
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cmplayer1_MediaError(ByVal sender As System.Object, ByVal e As AxWMPLib._WMPOCXEvents_MediaErrorEvent) Handles cmplayer1.MediaError
        Try

            Dim x As Integer
            Dim r As New Random(Guid.NewGuid().GetHashCode())
            ' The upper bound is ListBLabel2's text converted to an integer, not the list's count.
            ' Text that is not a number, or an index the list does not have, throws and the error
            ' is ignored.
            x = r.Next(0, PlayerControl.ListBLabel2.Text)
            PlayerControl.ListBox2.SelectedIndex = x
            cmplayer1.URL = PlayerControl.ListBox2.SelectedItem
            cmplayer1.Visible = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same switch to browser view as Panel3's double-click, except that declining the prompt
    ''' leaves the browser where it was instead of going home.
    ''' </summary>
    Private Sub TableLayoutPanel1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TableLayoutPanel1.MouseDoubleClick
        Try
            AllowTransparency = False

            TableLayoutPanel1.Dock = DockStyle.None
            TableLayoutPanel1.Visible = False
            cmplayer1.Dock = DockStyle.None
            cmplayer1.Visible = False
            WebBrowser1.Dock = DockStyle.Fill
            WebBrowser1.Visible = True


            Panel1.Visible = True
            Panel2.Visible = True
            Panel3.Visible = True
            Panel4.Visible = True
            If MessageBox.Show("Would you like to enter a Web Url Page now?" & Chr(13) & Chr(13) _
                    & Chr(13) & Chr(13) & "Desea entrar una Dirección de Página ahora?" & Chr(13) & Chr(13) _
                          , "Pelnelia Wizard / El Mago de Pelnelia", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Dim askit As String

                askit = InputBox("Enter the Url Page" & Chr(13) & Chr(13) & _
                               "Entrar la Dirección de la Página", "Pelnelia")
                WebBrowser1.Navigate(askit.ToString)
                WebBrowser1.Update()
            Else


                'Nothing

            End If
        Catch ex As Exception
            ' On any error the browser view is forced and sent to its home page, as in Panel3's
            ' handler.
            TableLayoutPanel1.Dock = DockStyle.None
            TableLayoutPanel1.Visible = False
            WebBrowser1.Dock = DockStyle.Fill
            WebBrowser1.Visible = True
            WebBrowser1.GoHome()
            WebBrowser1.Update()
        End Try
    End Sub
End Class
